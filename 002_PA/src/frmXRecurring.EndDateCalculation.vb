' Works out either the end date or the occurrence count of a recurring schedule from the form's
' controls, with one branch for each pattern tab: daily, weekly, monthly or yearly. Each branch
' walks forward from dtpNewStartDate and tests each date against the chosen pattern. Every
' matching date goes to fn_add_date together with a stepped counter, and the returned value
' becomes the new counter. In 'after' mode the counter starts at txtOccurrences and counts down,
' and the date where it reaches zero goes to dtpEnd. Otherwise it counts up over the dates from
' the start through dtpEnd, and the total goes to txtOccurrences. Both result lists are emptied
' first, and bIgnore suppresses the whole calculation.
#Region " Imports "
Imports System.Data.SqlClient
Imports DevExpress.XtraScheduler
#End Region

Namespace PA
Partial Public Class frmXRecurring
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Methods"
    ''' <summary>
    ''' Results go to form controls, not to a return value: dtpEnd in 'after' mode and
    ''' txtOccurrences otherwise, with the other control read as the input. Weekday numbers
    ''' throughout come from Weekday(..., FirstDayOfWeek.Sunday), so 1 is Sunday, 2 is Monday and 7
    ''' is Saturday; every weekend test below checks for 1 or 7.
    ''' </summary>
    Private Sub pr_calc_end_date()

        ' With bIgnore set the method returns before touching anything, so both lists and both
        ' result controls keep their earlier contents.
        If bIgnore = True Then
            Exit Sub
        End If

        ' Both lists are emptied before any pattern is examined. The early return in the weekly
        ' branch, or a tab index outside 0 to 3, therefore still leaves them empty rather than
        ' holding dates from an earlier run.
        lstDates.Items.Clear()

        lstRecurDates.Clear()

        ' Tab pages 0 to 3 select the daily, weekly, monthly and yearly patterns; any other index
        ' does nothing beyond the clearing above. Inside each pattern, rgWhen = 'after' means the
        ' count is given and the end date is derived, and any other value means the end date is
        ' given and the count is derived.
        If tab.SelectedTabPageIndex = 0 Then
            ' DAILY

            If rgWhen.EditValue = "after" Then
                ' 'Every N days' with a fixed count: the walk starts on the start date, each
                ' visited date is an occurrence, and the date moves on by txtDailyDays between
                ' visits. Example: start on the 1st, 3 occurrences, every 2 days, with each call
                ' returning the count it is passed. The calls get 2 on the 1st, 1 on the 3rd and 0
                ' on the 5th, so dtpEnd becomes the 5th.
                If rgDaily.EditValue = "days" Then
                    ' A count of zero or less skips the loop entirely, and dtpEnd is set to the
                    ' start date.
                    Dim iDaysToAdd As Integer = Convert.ToInt32(txtOccurrences.Value)
                    Dim dtDate As Date = Me.dtpNewStartDate.DateTime
                    Do While iDaysToAdd > 0
                        ' The counter is stepped down before the call and the returned value
                        ' replaces it, so fn_add_date's result decides both when the loop ends and
                        ' how many occurrences remain.
                        iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                        ' The loop leaves before the date is advanced, so dtDate still holds the
                        ' final occurrence when it is copied to dtpEnd.
                        If iDaysToAdd = 0 Then
                            Exit Do
                        End If
                        ' Unlike the end-date branch below, the step here is txtDailyDays as
                        ' entered, without a floor of one day.
                        dtDate = DateAdd(DateInterval.Day, Convert.ToDouble(Me.txtDailyDays.Value), dtDate)
                    Loop
                    dtpEnd.DateTime = (dtDate)
                Else
                    ' 'Every weekday' with a fixed count: the offset from the start date grows by
                    ' one each pass, and dtDate is rebuilt from the start date each time. Here the
                    ' counter counts up from zero towards txtOccurrences instead of down.
                    Dim iDaysToAdd As Integer = 0
                    Dim iTotalDays As Integer = 0
                    Dim dtDate As Date
                    Do While True
                        dtDate = DateAdd(DateInterval.Day, iDaysToAdd, Me.dtpNewStartDate.DateTime)

                        ' Only Monday to Friday reach fn_add_date. A Saturday or Sunday leaves the
                        ' counter unchanged but still falls through to the exit test below.
                        If Not (Weekday(dtDate, FirstDayOfWeek.Sunday) = 7) And Not (Weekday(dtDate, FirstDayOfWeek.Sunday) = 1) Then
                            iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                        End If

                        ' This equality test is the loop's only exit, and it runs after every
                        ' date, weekend or not. Example: a Friday start with 3 occurrences. Friday
                        ' makes 1, Saturday and Sunday are skipped, Monday makes 2 and Tuesday
                        ' makes 3, so dtpEnd becomes that Tuesday.
                        If iTotalDays = txtOccurrences.Value Then
                            Exit Do
                        End If

                        iDaysToAdd = iDaysToAdd + 1
                    Loop
                    ' dtDate is the date that brought the counter to the target, because the
                    ' offset only advances after the exit test.
                    dtpEnd.DateTime = (dtDate)
                End If
            Else
                ' End date given, 'every N days': count the dates reached from the start date in
                ' steps of txtDailyDays without passing dtpEnd, and write the total to
                ' txtOccurrences.
                If rgDaily.EditValue = "days" Then
                    Dim iTotalDays As Integer = 0
                    Dim dtDate As Date = Me.dtpNewStartDate.DateTime
                    ' The test is 'not after', so a date equal to dtpEnd still counts; the
                    ' comparison uses the full DateTime, time of day included. Example: start on
                    ' the 1st, end on the 10th, every 3 days. The 1st, 4th, 7th and 10th are
                    ' counted, giving 4. A start later than the end gives 0.
                    Do While Not dtDate > dtpEnd.DateTime
                        iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                        ' Math.Max keeps the step at one day or more. With a step of zero, dtDate
                        ' would never pass dtpEnd and the loop would not end.
                        dtDate = DateAdd(DateInterval.Day, Math.Max(1, Convert.ToDouble(Me.txtDailyDays.Value)), dtDate)
                    Loop
                    Me.txtOccurrences.Value = iTotalDays
                Else
                    ' End date given, 'every weekday': visit every calendar day from the start
                    ' date through dtpEnd and count only Monday to Friday. Example: a Monday start
                    ' and an end on the Sunday thirteen days later gives 10.
                    Dim iTotalDays As Integer = 0
                    Dim dtDate As Date = Me.dtpNewStartDate.DateTime
                    Do While Not dtDate > dtpEnd.DateTime
                        If Not (Weekday(dtDate, FirstDayOfWeek.Sunday) = 7) And Not (Weekday(dtDate, FirstDayOfWeek.Sunday) = 1) Then
                            iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                        End If
                        ' Every day is visited, weekend or not, so the walk always moves forward
                        ' by exactly one day here.
                        dtDate = DateAdd(DateInterval.Day, 1, dtDate)
                    Loop
                    Me.txtOccurrences.Value = iTotalDays
                End If
            End If
        ElseIf tab.SelectedTabPageIndex = 1 Then
            ' WEEKLY
            If Not chkMonday.Checked And Not chkTuesday.Checked And Not chkWednesday.Checked And Not chkThursday.Checked _
                And Not chkFriday.Checked And Not chkSaturday.Checked And Not chkSunday.Checked Then
                ' With no weekday ticked, no date could ever match, and in 'after' mode the
                ' countdown would never reach zero. The method therefore returns with the lists
                ' cleared and dtpEnd and txtOccurrences unchanged.
                Exit Sub
            End If

            ' Weekly with a fixed count: walk day by day from the start date and count down once
            ' for each date whose weekday is ticked. Whole weeks are jumped between active weeks
            ' according to txtWeeklyWeek.
            If Me.rgWhen.EditValue = "after" Then
                Dim iDaysToAdd As Integer = Convert.ToInt32(Me.txtOccurrences.Value)
                Dim dtDate As Date = Me.dtpNewStartDate.DateTime
                Dim iWeekDay As Integer
                Do While iDaysToAdd > 0
                    ' Weekday numbers 2 to 6 are Monday to Friday, 7 is Saturday and 1 is Sunday,
                    ' matching the seven tests below.
                    iWeekDay = Weekday(dtDate, FirstDayOfWeek.Sunday)
                    ' Each date has exactly one weekday, so at most one of these seven tests fires
                    ' per date and the counter changes at most once per pass.
                    If iWeekDay = 2 And chkMonday.Checked = True Then
                        iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                    End If
                    If iWeekDay = 3 And chkTuesday.Checked = True Then
                        iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                    End If
                    If iWeekDay = 4 And chkWednesday.Checked = True Then
                        iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                    End If
                    If iWeekDay = 5 And chkThursday.Checked = True Then
                        iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                    End If
                    If iWeekDay = 6 And chkFriday.Checked = True Then
                        iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                    End If
                    If iWeekDay = 7 And chkSaturday.Checked = True Then
                        iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                    End If
                    If iWeekDay = 1 And chkSunday.Checked = True Then
                        iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                    End If
                    ' Leaving before the week jump and the one-day step keeps dtDate on the last
                    ' occurrence for dtpEnd.
                    If iDaysToAdd = 0 Then
                        Exit Do
                    End If
                    ' Weeks run Sunday to Saturday here: after a Saturday the walk jumps over
                    ' txtWeeklyWeek - 1 whole weeks before the usual one-day step. Example: every
                    ' 2 weeks, a Saturday on the 7th moves to the 14th and then to Sunday the
                    ' 15th, so the week of the 8th to the 14th is never visited. The start date is
                    ' exempt, so a Saturday start only steps to the next day.
                    If iWeekDay = 7 And dtDate <> Me.dtpNewStartDate.DateTime Then
                        dtDate = DateAdd(DateInterval.Day, Convert.ToDouble((Me.txtWeeklyWeek.Value - 1) * 7), dtDate)
                    End If
                    ' The ordinary step comes after the jump. The jump always lands on a Saturday,
                    ' and this step turns it into the following Sunday.
                    dtDate = DateAdd(DateInterval.Day, 1, dtDate)
                Loop
                dtpEnd.DateTime = (dtDate)
            Else
                ' End date given, weekly: the same walk as above, including the jump after each
                ' Saturday that is not the start date. Here every ticked weekday met up to and
                ' including dtpEnd is counted upward.
                Dim iTotalDays As Integer = 0
                Dim dtDate As Date = Me.dtpNewStartDate.DateTime
                Dim iWeekDay As Integer
                Do While Not dtDate > dtpEnd.DateTime
                    iWeekDay = Weekday(dtDate, FirstDayOfWeek.Sunday)
                    If iWeekDay = 2 And chkMonday.Checked = True Then
                        iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                    End If
                    If iWeekDay = 3 And chkTuesday.Checked = True Then
                        iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                    End If
                    If iWeekDay = 4 And chkWednesday.Checked = True Then
                        iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                    End If
                    If iWeekDay = 5 And chkThursday.Checked = True Then
                        iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                    End If
                    If iWeekDay = 6 And chkFriday.Checked = True Then
                        iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                    End If
                    If iWeekDay = 7 And chkSaturday.Checked = True Then
                        iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                    End If
                    If iWeekDay = 1 And chkSunday.Checked = True Then
                        iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                    End If
                    ' A jumped week can carry dtDate past dtpEnd. The next loop test then ends the
                    ' walk without counting any day beyond the end.
                    If iWeekDay = 7 And dtDate <> Me.dtpNewStartDate.DateTime Then
                        dtDate = DateAdd(DateInterval.Day, Convert.ToDouble((Me.txtWeeklyWeek.Value - 1) * 7), dtDate)
                    End If
                    dtDate = DateAdd(DateInterval.Day, 1, dtDate)
                Loop
                Me.txtOccurrences.Value = (iTotalDays)
            End If
        ElseIf tab.SelectedTabPageIndex = 2 Then
            ' MONTHLY
            If rgMonthly.EditValue = "day" Then
                ' Monthly on a fixed day number with a given count: walk day by day from the start
                ' and count down on each matching day. Whenever a new month begins,
                ' txtMonthlyMonth - 1 months are skipped.
                If Me.rgWhen.EditValue = "after" Then
                    Dim iDaysToAdd As Integer = Convert.ToInt32(Me.txtOccurrences.Value)
                    Dim dtDate As Date = Me.dtpNewStartDate.DateTime
                    Dim iDay As Integer
                    Dim iMonth As Integer

                    Do While iDaysToAdd > 0
                        ' DatePart with DateInterval.Day or Month returns the day of the month or
                        ' the month number. The first-day-of-week and first-week-of-year arguments
                        ' have no effect on these two parts.
                        iDay = DatePart(DateInterval.Day, dtDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                        iMonth = DatePart(DateInterval.Month, dtDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)

                        ' An exact day number matches first. After that, a day number past the
                        ' month's length falls back to the month's last day: past February's
                        ' length it falls back to February's last day, and above 30 falls back to
                        ' the 30th of April, June, September and November. Example: day 31
                        ' matches Jan 31, Feb 28 (29 in a leap year) and Apr 30.
                        If Me.txtMonthlyDay.Value = iDay Then
                            iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                        ElseIf Me.txtMonthlyDay.Value > iDay And iMonth = 2 And iDay = Date.DaysInMonth(dtDate.Year, iMonth) Then
                            iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                        ElseIf Me.txtMonthlyDay.Value > 30 And iDay = 30 And (iMonth = 4 Or iMonth = 6 Or iMonth = 9 Or iMonth = 11) Then
                            iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                        End If

                        ' Exiting before the step keeps dtDate on the matching day that is written
                        ' to dtpEnd.
                        If iDaysToAdd = 0 Then
                            Exit Do
                        End If
                        ' The month skip is tested only after a step. The start date's own month
                        ' is therefore always walked from the start date onward, even when that
                        ' date is a 1st.
                        dtDate = DateAdd(DateInterval.Day, 1, dtDate)

                        ' Reaching the 1st means a month was just finished. Adding txtMonthlyMonth
                        ' - 1 months to a 1st always lands on another 1st, so skipped months are
                        ' never visited. Example: every 3 months, stepping from 31 January onto 1
                        ' February adds 2 months, and the walk continues from 1 April. With an
                        ' interval of 1 nothing is added.
                        If DatePart(DateInterval.Day, dtDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) = 1 Then
                            dtDate = DateAdd(DateInterval.Month, Convert.ToDouble(Me.txtMonthlyMonth.Value - 1), dtDate)
                        End If
                    Loop
                    Me.dtpEnd.DateTime = (dtDate)
                Else
                    ' End date given, fixed day number: the same matching rules and month skipping
                    ' as the branch above, counting matches from the start date through dtpEnd.
                    Dim iTotalDays As Integer = 0
                    Dim dtDate As Date = Me.dtpNewStartDate.DateTime
                    Dim iDay As Integer
                    Dim iMonth As Integer

                    Do While Not dtDate > dtpEnd.DateTime
                        iDay = DatePart(DateInterval.Day, dtDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                        iMonth = DatePart(DateInterval.Month, dtDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)

                        ' Example with day 31, every month, from 1 January to 30 April: 31
                        ' January, the last day of February, 31 March and 30 April all match, so
                        ' txtOccurrences becomes 4.
                        If Me.txtMonthlyDay.Value = iDay Then
                            iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                        ElseIf Me.txtMonthlyDay.Value > iDay And iMonth = 2 And iDay = Date.DaysInMonth(dtDate.Year, iMonth) Then
                            iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                        ElseIf Me.txtMonthlyDay.Value > 30 And iDay = 30 And (iMonth = 4 Or iMonth = 6 Or iMonth = 9 Or iMonth = 11) Then
                            iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                        End If

                        dtDate = DateAdd(DateInterval.Day, 1, dtDate)

                        If DatePart(DateInterval.Day, dtDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) = 1 Then
                            ' A skip can move dtDate past dtpEnd, which ends the loop at the next
                            ' test. A skipped month contributes nothing to the count.
                            dtDate = DateAdd(DateInterval.Month, Convert.ToDouble(Me.txtMonthlyMonth.Value - 1), dtDate)
                        End If
                    Loop
                    Me.txtOccurrences.Value = (iTotalDays)
                End If
            Else 'rgMontly = The  First|second|third|fourth|last day/weekday
                ' Monthly on a positional rule with a given count. cmbMonthlyDay gives the kind:
                ' 'day', 'weekday', 'weekend day' or a named weekday. cmbMonthlyFreq gives the
                ' position: first to fourth, or last.
                If Me.rgWhen.EditValue = "after" Then
                    Dim iDaysToAdd As Integer = Convert.ToInt32(Me.txtOccurrences.Value)
                    ' iFreqPosition counts the days of the chosen kind met so far in the current
                    ' month. It starts from fn_start_position's result for the start date and the
                    ' chosen kind, not from zero. It is reset to zero only when the walk reaches a
                    ' month's 1st.
                    Dim iFreqPosition As Integer = fn_start_position(Me.dtpNewStartDate.DateTime, Me.cmbMonthlyDay)
                    Dim dtDate As Date = Me.dtpNewStartDate.DateTime

                    Dim iWeekDay As Integer
                    Dim iMonth As Integer
                    Dim iDay As Integer

                    Do While iDaysToAdd > 0
                        iWeekDay = Weekday(dtDate, FirstDayOfWeek.Sunday)
                        iDay = DatePart(DateInterval.Day, dtDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                        iMonth = DatePart(DateInterval.Month, dtDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)

                        ' SelectedItem is compared as text, so the combo items must read exactly
                        ' 'day', 'weekday', 'weekend day' or a day name. Anything else lands in
                        ' Case Else, where only the seven day names have any effect.
                        Select Case Me.cmbMonthlyDay.SelectedItem
                            Case "day"
                                ' For the 'day' kind the position is the day number itself.
                                ' 'first' to 'fourth' match days 1 to 4, and iFreqPosition is
                                ' neither read nor changed.
                                If cmbMonthlyFreq.SelectedItem = "first" And iDay = 1 Then
                                    iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                End If
                                If cmbMonthlyFreq.SelectedItem = "second" And iDay = 2 Then
                                    iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                End If
                                If cmbMonthlyFreq.SelectedItem = "third" And iDay = 3 Then
                                    iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                End If
                                If cmbMonthlyFreq.SelectedItem = "fourth" And iDay = 4 Then
                                    iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                End If
                                ' "last" means the last day of February, the 30th in April, June,
                                ' September and November, and the 31st in every other month.
                                If cmbMonthlyFreq.SelectedItem = "last" Then
                                    If iMonth = 2 And iDay = Date.DaysInMonth(dtDate.Year, iMonth) Then
                                        iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                    End If
                                    If (iMonth = 4 Or iMonth = 6 Or iMonth = 9 Or iMonth = 11) And iDay = 30 Then
                                        iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                    End If
                                    If (iMonth = 1 Or iMonth = 3 Or iMonth = 5 Or iMonth = 7 Or iMonth = 8 Or iMonth = 10 Or iMonth = 12) And iDay = 31 Then
                                        iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                    End If
                                End If

                            Case "weekday"
                                ' Only Monday to Friday advance the position. On a weekend, Exit
                                ' Select leaves the case so none of the position tests below run
                                ' for that date.
                                If Not iWeekDay = 7 And Not iWeekDay = 1 Then
                                    iFreqPosition = iFreqPosition + 1
                                Else
                                    Exit Select
                                End If
                                ' The position only rises within a month, so each value from 1 to
                                ' 4 is seen on one date at most and the chosen position matches
                                ' once per month. Example: in a month that starts on a Saturday,
                                ' Monday the 3rd is weekday 1 and 'second' matches Tuesday the
                                ' 4th.
                                If cmbMonthlyFreq.SelectedItem = "first" And iFreqPosition = 1 Then
                                    iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                End If
                                If cmbMonthlyFreq.SelectedItem = "second" And iFreqPosition = 2 Then
                                    iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                End If
                                If cmbMonthlyFreq.SelectedItem = "third" And iFreqPosition = 3 Then
                                    iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                End If
                                If cmbMonthlyFreq.SelectedItem = "fourth" And iFreqPosition = 4 Then
                                    iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                End If
                                If cmbMonthlyFreq.SelectedItem = "last" Then
                                    ' The Friday test covers a month that ends on a Saturday or
                                    ' Sunday. Example: in a month whose 31st is a Sunday, Friday
                                    ' the 29th plus three days is the next month's 1st, so the
                                    ' 29th is the last weekday.
                                    If Not iWeekDay = 7 And Not iWeekDay = 1 Then
                                        'Last Monday, Tuesday, ...
                                        If DatePart(DateInterval.Month, DateAdd(DateInterval.Day, 1, dtDate), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) <> iMonth Then
                                            'If tomorrow is from the next month...
                                            iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                            'This also verify for february month
                                        ElseIf iWeekDay = 6 And DatePart(DateInterval.Month, DateAdd(DateInterval.Day, 3, dtDate), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) <> iMonth Then
                                            '.....than the current day is last Friday
                                            iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                        End If
                                    End If
                                End If

                            Case "weekend day"
                                ' Saturday and Sunday advance the position for this kind, and Exit
                                ' Select skips the tests below on Monday to Friday. Example: in a
                                ' month starting on a Sunday, the 1st is weekend day 1, Saturday
                                ' the 7th is 2 and Sunday the 8th is 3.
                                If iWeekDay = 7 Or iWeekDay = 1 Then
                                    iFreqPosition = iFreqPosition + 1
                                Else
                                    Exit Select
                                End If
                                If Me.cmbMonthlyFreq.SelectedItem = "first" And iFreqPosition = 1 Then
                                    iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                End If
                                If Me.cmbMonthlyFreq.SelectedItem = "second" And iFreqPosition = 2 Then
                                    iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                End If
                                If Me.cmbMonthlyFreq.SelectedItem = "third" And iFreqPosition = 3 Then
                                    iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                End If
                                If Me.cmbMonthlyFreq.SelectedItem = "fourth" And iFreqPosition = 4 Then
                                    iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                End If
                                If Me.cmbMonthlyFreq.SelectedItem = "last" Then
                                    'Last day of xxxx weekend
                                    If iWeekDay = 7 Or iWeekDay = 1 Then
                                        'that is Saturday or Sunday
                                        If DatePart(DateInterval.Month, DateAdd(DateInterval.Day, 1, dtDate), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) <> iMonth Then
                                            'if tomorrow is from the next month
                                            iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                            'this also verify for february month
                                        ElseIf iWeekDay = 1 And DatePart(DateInterval.Month, DateAdd(DateInterval.Day, 6, dtDate), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) <> iMonth Then
                                            ' A Sunday whose following Saturday is in another
                                            ' month has no Saturday or Sunday after it in this
                                            ' month. Example: in a 30-day month, Sunday the 26th
                                            ' plus six days is the 2nd of the next month, so the
                                            ' 26th is the last weekend day. A Saturday counts only
                                            ' when the next day is in another month.
                                            iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                        End If
                                    End If
                                End If

                            ' Named weekday: the position counts only dates that fall on that day,
                            ' so the n-th such date in the month is the n-th occurrence of that
                            ' weekday.
                            Case Else
                                'Check Every week 
                                If Me.cmbMonthlyDay.SelectedItem = "Monday" And iWeekDay = 2 Then
                                    iFreqPosition = iFreqPosition + 1
                                End If
                                If Me.cmbMonthlyDay.SelectedItem = "Tuesday" And iWeekDay = 3 Then
                                    iFreqPosition = iFreqPosition + 1
                                End If
                                If Me.cmbMonthlyDay.SelectedItem = "Wednesday" And iWeekDay = 4 Then
                                    iFreqPosition = iFreqPosition + 1
                                End If
                                If Me.cmbMonthlyDay.SelectedItem = "Thursday" And iWeekDay = 5 Then
                                    iFreqPosition = iFreqPosition + 1
                                End If
                                If Me.cmbMonthlyDay.SelectedItem = "Friday" And iWeekDay = 6 Then
                                    iFreqPosition = iFreqPosition + 1
                                End If
                                If Me.cmbMonthlyDay.SelectedItem = "Saturday" And iWeekDay = 7 Then
                                    iFreqPosition = iFreqPosition + 1
                                End If
                                If Me.cmbMonthlyDay.SelectedItem = "Sunday" And iWeekDay = 1 Then
                                    iFreqPosition = iFreqPosition + 1
                                End If

                                If (Me.cmbMonthlyFreq.SelectedItem = "first" And iFreqPosition = 1) _
                                Or (Me.cmbMonthlyFreq.SelectedItem = "second" And iFreqPosition = 2) _
                                Or (Me.cmbMonthlyFreq.SelectedItem = "third" And iFreqPosition = 3) _
                                Or (Me.cmbMonthlyFreq.SelectedItem = "fourth" And iFreqPosition = 4) Then
                                    iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                    ' Setting the position to 5 after the n-th match puts it past
                                    ' every tested value. Later dates of that weekday in the same
                                    ' month push it above 5, so it cannot match again before the
                                    ' reset on the 1st.
                                    iFreqPosition = 5
                                End If

                                'Wow ... From here another problem with "last" ... 
                                If Me.cmbMonthlyFreq.SelectedItem = "last" Then
                                    'Last xxxx of the month
                                    'From now on we must to check if the most duplicate day occurrences
                                    If (Me.cmbMonthlyDay.SelectedItem = "Monday" And iWeekDay = 2) _
                                    Or (Me.cmbMonthlyDay.SelectedItem = "Tuesday" And iWeekDay = 3) _
                                    Or (Me.cmbMonthlyDay.SelectedItem = "Wednesday" And iWeekDay = 4) _
                                    Or (Me.cmbMonthlyDay.SelectedItem = "Thursday" And iWeekDay = 5) _
                                    Or (Me.cmbMonthlyDay.SelectedItem = "Friday" And iWeekDay = 6) _
                                    Or (Me.cmbMonthlyDay.SelectedItem = "Saturday" And iWeekDay = 7) _
                                    Or (Me.cmbMonthlyDay.SelectedItem = "Sunday" And iWeekDay = 1) Then
                                        ' A date is the last of its weekday when the same weekday
                                        ' one week later is in another month. Example: in a 31-day
                                        ' month, Mondays fall on the 1st, 8th, 15th, 22nd and
                                        ' 29th. The 29th plus 7 days falls in the next month, so
                                        ' only the 29th matches.
                                        If Not DatePart(DateInterval.Month, DateAdd(DateInterval.Day, 7, dtDate), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) = iMonth Then
                                            iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                            iFreqPosition = 5
                                        End If
                                    End If
                                End If
                        End Select

                        ' Leaving before the step means dtpEnd receives the matching date.
                        If iDaysToAdd = 0 Then
                            Exit Do
                        End If
                        dtDate = DateAdd(DateInterval.Day, 1, dtDate)

                        If DatePart(DateInterval.Day, dtDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) = 1 Then
                            ' On reaching the 1st the position restarts at zero, and
                            ' txtMonthlyMonth - 1 months are skipped as in the day-number branch.
                            ' The reset is what lets the same position match again in the next
                            ' visited month.
                            iFreqPosition = 0
                            dtDate = DateAdd(DateInterval.Month, Convert.ToDouble(Me.txtMonthlyMonth.Value - 1), dtDate)
                        End If
                    Loop
                    Me.dtpEnd.DateTime = (dtDate)
                Else
                    ' End date given, positional monthly rule: the same position counting, reset
                    ' and month skipping as the 'after' branch above. Here every match from the
                    ' start date through dtpEnd is counted upward.
                    Dim iTotalDays As Integer = 0
                    ' Seeded the same way as in the 'after' branch. Only the start month uses
                    ' fn_start_position's value, and every later month begins at zero.
                    Dim iFreqPosition As Integer = fn_start_position(Me.dtpNewStartDate.DateTime, Me.cmbMonthlyDay)
                    Dim dtDate As Date = Me.dtpNewStartDate.DateTime

                    Dim iWeekDay As Integer
                    Dim iMonth As Integer
                    Dim iDay As Integer

                    Do While Not dtDate > dtpEnd.DateTime
                        iWeekDay = Weekday(dtDate, FirstDayOfWeek.Sunday)
                        iDay = DatePart(DateInterval.Day, dtDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                        iMonth = DatePart(DateInterval.Month, dtDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)

                        Select Case Me.cmbMonthlyDay.SelectedItem
                            Case "day"
                                If cmbMonthlyFreq.SelectedItem = "first" And iDay = 1 Then
                                    iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                End If
                                If cmbMonthlyFreq.SelectedItem = "second" And iDay = 2 Then
                                    iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                End If
                                If cmbMonthlyFreq.SelectedItem = "third" And iDay = 3 Then
                                    iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                End If
                                If cmbMonthlyFreq.SelectedItem = "fourth" And iDay = 4 Then
                                    iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                End If
                                If cmbMonthlyFreq.SelectedItem = "last" Then
                                    If iMonth = 2 And iDay = Date.DaysInMonth(dtDate.Year, iMonth) Then
                                        iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                    End If
                                    If (iMonth = 4 Or iMonth = 6 Or iMonth = 9 Or iMonth = 11) And iDay = 30 Then
                                        iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                    End If
                                    If (iMonth = 1 Or iMonth = 3 Or iMonth = 5 Or iMonth = 7 Or iMonth = 8 Or iMonth = 10 Or iMonth = 12) And iDay = 31 Then
                                        iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                    End If
                                End If

                            ' Weekday positions restart on the 1st whichever day it falls on. In a
                            ' month that begins on a weekend, the first weekday is therefore the
                            ' following Monday.
                            Case "weekday"
                                If Not iWeekDay = 7 And Not iWeekDay = 1 Then
                                    iFreqPosition = iFreqPosition + 1
                                Else
                                    Exit Select
                                End If
                                If cmbMonthlyFreq.SelectedItem = "first" And iFreqPosition = 1 Then
                                    iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                End If
                                If cmbMonthlyFreq.SelectedItem = "second" And iFreqPosition = 2 Then
                                    iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                End If
                                If cmbMonthlyFreq.SelectedItem = "third" And iFreqPosition = 3 Then
                                    iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                End If
                                If cmbMonthlyFreq.SelectedItem = "fourth" And iFreqPosition = 4 Then
                                    iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                End If
                                If cmbMonthlyFreq.SelectedItem = "last" Then
                                    If Not iWeekDay = 7 And Not iWeekDay = 1 Then
                                        'Last Monday, Tuesday, ...
                                        If DatePart(DateInterval.Month, DateAdd(DateInterval.Day, 1, dtDate), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) <> iMonth Then
                                            'If tomorrow is from the next month...
                                            iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                            'This also verify for february month
                                        ElseIf iWeekDay = 6 And DatePart(DateInterval.Month, DateAdd(DateInterval.Day, 3, dtDate), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) <> iMonth Then
                                            '.....than the current day is last Friday
                                            iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                        End If
                                    End If
                                End If

                            ' A month holds eight to ten weekend days, but only positions 1 to 4
                            ' or 'last' can match.
                            Case "weekend day"
                                If iWeekDay = 7 Or iWeekDay = 1 Then
                                    iFreqPosition = iFreqPosition + 1
                                Else
                                    Exit Select
                                End If
                                If cmbMonthlyFreq.SelectedItem = "first" And iFreqPosition = 1 Then
                                    iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                End If
                                If cmbMonthlyFreq.SelectedItem = "second" And iFreqPosition = 2 Then
                                    iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                End If
                                If cmbMonthlyFreq.SelectedItem = "third" And iFreqPosition = 3 Then
                                    iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                End If
                                If cmbMonthlyFreq.SelectedItem = "fourth" And iFreqPosition = 4 Then
                                    iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                End If
                                If Me.cmbMonthlyFreq.SelectedItem = "last" Then
                                    'Last day of xxxx weekend
                                    If iWeekDay = 7 Or iWeekDay = 1 Then
                                        'that is Saturday or Sunday
                                        If DatePart(DateInterval.Month, DateAdd(DateInterval.Day, 1, dtDate), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) <> iMonth Then
                                            'if tomorrow is from the next month
                                            iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                            'this also verify for february month
                                        ElseIf iWeekDay = 1 And DatePart(DateInterval.Month, DateAdd(DateInterval.Day, 6, dtDate), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) <> iMonth Then
                                            iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                        End If
                                    End If
                                End If

                            ' A month holds four or five dates of any named weekday. In a month
                            ' with only four, 'fourth' and 'last' pick the same date.
                            Case Else
                                'Check Every week 
                                If Me.cmbMonthlyDay.SelectedItem = "Monday" And iWeekDay = 2 Then
                                    iFreqPosition = iFreqPosition + 1
                                End If
                                If Me.cmbMonthlyDay.SelectedItem = "Tuesday" And iWeekDay = 3 Then
                                    iFreqPosition = iFreqPosition + 1
                                End If
                                If Me.cmbMonthlyDay.SelectedItem = "Wednesday" And iWeekDay = 4 Then
                                    iFreqPosition = iFreqPosition + 1
                                End If
                                If Me.cmbMonthlyDay.SelectedItem = "Thursday" And iWeekDay = 5 Then
                                    iFreqPosition = iFreqPosition + 1
                                End If
                                If Me.cmbMonthlyDay.SelectedItem = "Friday" And iWeekDay = 6 Then
                                    iFreqPosition = iFreqPosition + 1
                                End If
                                If Me.cmbMonthlyDay.SelectedItem = "Saturday" And iWeekDay = 7 Then
                                    iFreqPosition = iFreqPosition + 1
                                End If
                                If Me.cmbMonthlyDay.SelectedItem = "Sunday" And iWeekDay = 1 Then
                                    iFreqPosition = iFreqPosition + 1
                                End If

                                If (Me.cmbMonthlyFreq.SelectedItem = "first" And iFreqPosition = 1) _
                                Or (Me.cmbMonthlyFreq.SelectedItem = "second" And iFreqPosition = 2) _
                                Or (Me.cmbMonthlyFreq.SelectedItem = "third" And iFreqPosition = 3) _
                                Or (Me.cmbMonthlyFreq.SelectedItem = "fourth" And iFreqPosition = 4) Then
                                    iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                    iFreqPosition = 5
                                End If

                                'Wow ... From here another problem with "last" ... 
                                If Me.cmbMonthlyFreq.SelectedItem = "last" Then
                                    'Last xxxx of the month
                                    'From now on we must to check if the most duplicate day occurrences
                                    If (Me.cmbMonthlyDay.SelectedItem = "Monday" And iWeekDay = 2) _
                                    Or (Me.cmbMonthlyDay.SelectedItem = "Tuesday" And iWeekDay = 3) _
                                    Or (Me.cmbMonthlyDay.SelectedItem = "Wednesday" And iWeekDay = 4) _
                                    Or (Me.cmbMonthlyDay.SelectedItem = "Thursday" And iWeekDay = 5) _
                                    Or (Me.cmbMonthlyDay.SelectedItem = "Friday" And iWeekDay = 6) _
                                    Or (Me.cmbMonthlyDay.SelectedItem = "Saturday" And iWeekDay = 7) _
                                    Or (Me.cmbMonthlyDay.SelectedItem = "Sunday" And iWeekDay = 1) Then
                                        ' This test ignores iFreqPosition, so the number of
                                        ' matching weekdays met earlier in the month has no effect
                                        ' on 'last'.
                                        If Not DatePart(DateInterval.Month, DateAdd(DateInterval.Day, 7, dtDate), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) = iMonth Then
                                            iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                            iFreqPosition = 5
                                        End If
                                    End If
                                End If
                        End Select

                        ' Unlike the 'after' branch, nothing exits before the step. The loop
                        ' condition stops the walk once dtDate passes dtpEnd, including right
                        ' after a month skip.
                        dtDate = DateAdd(DateInterval.Day, 1, dtDate)

                        If DatePart(DateInterval.Day, dtDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) = 1 Then
                            iFreqPosition = 0
                            dtDate = DateAdd(DateInterval.Month, Convert.ToDouble(Me.txtMonthlyMonth.Value - 1), dtDate)
                        End If
                    Loop
                    Me.txtOccurrences.Value = iTotalDays
                End If
            End If
        ElseIf tab.SelectedTabPageIndex = 3 Then
            ' YEARLY 
            If rgYearly.EditValue = "month" Then
                ' Yearly on a month and day number with a given count: walk every calendar day
                ' from the start date with no skipping. The counter drops on the chosen day of the
                ' cmbYearlyMonth1 month, at most once a year.
                If Me.rgWhen.EditValue = "after" Then
                    Dim iDaysToAdd As Integer = Convert.ToInt32(Me.txtOccurrences.Value)
                    Dim dtDate As Date = Me.dtpNewStartDate.DateTime
                    Dim iDay As Integer
                    Dim iMonth As Integer

                    Do While iDaysToAdd > 0
                        iDay = DatePart(DateInterval.Day, dtDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                        iMonth = DatePart(DateInterval.Month, dtDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)

                        ' The day matches either exactly or, when the wanted day is past the
                        ' month's end, on the month's last day. The month test inside then keeps
                        ' only the chosen month. Example: with day 31 and June, 30 June passes
                        ' this outer test.
                        If iDay = Me.txtYearlyDay.Value Or (iDay < Me.txtYearlyDay.Value And iDay = Date.DaysInMonth(dtDate.Year, iMonth)) Then
                            'true for up to 28 days
                            If (cmbYearlyMonth1.SelectedItem = "January" And iMonth = 1) _
                            Or (cmbYearlyMonth1.SelectedItem = "February" And iMonth = 2) _
                            Or (cmbYearlyMonth1.SelectedItem = "March" And iMonth = 3) _
                            Or (cmbYearlyMonth1.SelectedItem = "April" And iMonth = 4) _
                            Or (cmbYearlyMonth1.SelectedItem = "May" And iMonth = 5) _
                            Or (cmbYearlyMonth1.SelectedItem = "June" And iMonth = 6) _
                            Or (cmbYearlyMonth1.SelectedItem = "July" And iMonth = 7) _
                            Or (cmbYearlyMonth1.SelectedItem = "August" And iMonth = 8) _
                            Or (cmbYearlyMonth1.SelectedItem = "September" And iMonth = 9) _
                            Or (cmbYearlyMonth1.SelectedItem = "October" And iMonth = 10) _
                            Or (cmbYearlyMonth1.SelectedItem = "November" And iMonth = 11) _
                            Or (cmbYearlyMonth1.SelectedItem = "December" And iMonth = 12) Then
                                If iDay < Me.txtYearlyDay.Value Then
                                    ' The selected month ends before the wanted day. Only a
                                    ' February 29 can still be reached, in a leap year.
                                    If iMonth <> 2 Or Me.txtYearlyDay.Value > 29 Then
                                        ' Example: day 31 with June stops the walk on the first 30
                                        ' June reached, with the counter unchanged, and dtpEnd
                                        ' receives that date. Day 29 with February does not stop
                                        ' in a common year: 28 February is passed over, and the
                                        ' next leap year's 29 February matches exactly.
                                        Exit Do
                                    End If
                                Else
                                    ' Reached only on an exact day match, because the
                                    ' shorter-month case above either exits or passes over the
                                    ' date.
                                    iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                End If

                                ' The exit test sits inside the match, so it runs only on the
                                ' chosen month's matching day and leaves dtDate on that day for
                                ' dtpEnd.
                                If iDaysToAdd = 0 Then
                                    Exit Do
                                End If
                            End If
                        End If

                        ' Every day is visited with no skip. A count of 3 therefore reaches the
                        ' chosen date in three successive years.
                        dtDate = DateAdd(DateInterval.Day, 1, dtDate)
                    Loop
                    Me.dtpEnd.DateTime = (dtDate)
                Else
                    ' End date given, yearly month and day: count the chosen day of the
                    ' cmbYearlyMonth1 month between the start date and dtpEnd, visiting every
                    ' calendar day.
                    Dim iTotalDays As Integer = 0
                    Dim dtDate As Date = Me.dtpNewStartDate.DateTime
                    Dim iDay As Integer
                    Dim iMonth As Integer

                    Do While Not dtDate > dtpEnd.DateTime
                        iDay = DatePart(DateInterval.Day, dtDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                        iMonth = DatePart(DateInterval.Month, dtDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)

                        ' Only an exact day number counts here. With day 31 and June nothing ever
                        ' matches and the count is 0, and day 29 with February counts only in leap
                        ' years.
                        If Me.txtYearlyDay.Value = iDay Then
                            'true for up to 28 days
                            If (cmbYearlyMonth1.SelectedItem = "January" And iMonth = 1) _
                            Or (cmbYearlyMonth1.SelectedItem = "February" And iMonth = 2) _
                            Or (cmbYearlyMonth1.SelectedItem = "March" And iMonth = 3) _
                            Or (cmbYearlyMonth1.SelectedItem = "April" And iMonth = 4) _
                            Or (cmbYearlyMonth1.SelectedItem = "May" And iMonth = 5) _
                            Or (cmbYearlyMonth1.SelectedItem = "June" And iMonth = 6) _
                            Or (cmbYearlyMonth1.SelectedItem = "July" And iMonth = 7) _
                            Or (cmbYearlyMonth1.SelectedItem = "August" And iMonth = 8) _
                            Or (cmbYearlyMonth1.SelectedItem = "September" And iMonth = 9) _
                            Or (cmbYearlyMonth1.SelectedItem = "October" And iMonth = 10) _
                            Or (cmbYearlyMonth1.SelectedItem = "November" And iMonth = 11) _
                            Or (cmbYearlyMonth1.SelectedItem = "December" And iMonth = 12) Then
                                iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                            End If
                        End If

                        dtDate = DateAdd(DateInterval.Day, 1, dtDate)
                    Loop
                    Me.txtOccurrences.Value = (iTotalDays)
                End If
            Else 'rgYearly = The  First|second|third|fourth|last day/weekday
                ' Yearly positional rule with a given count: the same kinds and positions as the
                ' monthly positional branch, applied only while the walk is inside the
                ' cmbYearlyMonth2 month.
                If Me.rgWhen.EditValue = "after" Then
                    Dim iDaysToAdd As Integer = Convert.ToInt32(Me.txtOccurrences.Value)
                    ' Seeded from fn_start_position for the start date and the cmbYearlyDay kind,
                    ' as in the monthly branches, and reset on every 1st below.
                    Dim iFreqPosition As Integer = fn_start_position(Me.dtpNewStartDate.DateTime, Me.cmbYearlyDay)
                    Dim dtDate As Date = Me.dtpNewStartDate.DateTime

                    Dim iWeekDay As Integer
                    Dim iMonth As Integer
                    Dim iDay As Integer

                    Do While iDaysToAdd > 0
                        iWeekDay = Weekday(dtDate, FirstDayOfWeek.Sunday)
                        iDay = DatePart(DateInterval.Day, dtDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                        iMonth = DatePart(DateInterval.Month, dtDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)

                        ' Outside the chosen month no day kind is examined, so iFreqPosition does
                        ' not move there. The reset on each 1st leaves it at zero when the chosen
                        ' month begins.
                        If (cmbYearlyMonth2.SelectedItem = "January" And iMonth = 1) _
                        Or (cmbYearlyMonth2.SelectedItem = "February" And iMonth = 2) _
                        Or (cmbYearlyMonth2.SelectedItem = "March" And iMonth = 3) _
                        Or (cmbYearlyMonth2.SelectedItem = "April" And iMonth = 4) _
                        Or (cmbYearlyMonth2.SelectedItem = "May" And iMonth = 5) _
                        Or (cmbYearlyMonth2.SelectedItem = "June" And iMonth = 6) _
                        Or (cmbYearlyMonth2.SelectedItem = "July" And iMonth = 7) _
                        Or (cmbYearlyMonth2.SelectedItem = "August" And iMonth = 8) _
                        Or (cmbYearlyMonth2.SelectedItem = "September" And iMonth = 9) _
                        Or (cmbYearlyMonth2.SelectedItem = "October" And iMonth = 10) _
                        Or (cmbYearlyMonth2.SelectedItem = "November" And iMonth = 11) _
                        Or (cmbYearlyMonth2.SelectedItem = "December" And iMonth = 12) Then

                            ' The cases mirror the monthly positional ones. 'day' uses the day
                            ' number, 'weekday' and 'weekend day' count those days, and any other
                            ' item is taken as a weekday name.
                            Select Case Me.cmbYearlyDay.SelectedItem
                                Case "day"
                                    If cmbYearlyFreq.SelectedItem = "first" And iDay = 1 Then
                                        iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                    End If
                                    If cmbYearlyFreq.SelectedItem = "second" And iDay = 2 Then
                                        iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                    End If
                                    If cmbYearlyFreq.SelectedItem = "third" And iDay = 3 Then
                                        iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                    End If
                                    If cmbYearlyFreq.SelectedItem = "fourth" And iDay = 4 Then
                                        iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                    End If
                                    If cmbYearlyFreq.SelectedItem = "last" Then
                                        If iMonth = 2 And iDay = Date.DaysInMonth(dtDate.Year, iMonth) Then
                                            iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                        End If
                                        If (iMonth = 4 Or iMonth = 6 Or iMonth = 9 Or iMonth = 11) And iDay = 30 Then
                                            iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                        End If
                                        If (iMonth = 1 Or iMonth = 3 Or iMonth = 5 Or iMonth = 7 Or iMonth = 8 Or iMonth = 10 Or iMonth = 12) And iDay = 31 Then
                                            iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                        End If
                                    End If

                                Case "weekday"
                                    If Not iWeekDay = 7 And Not iWeekDay = 1 Then
                                        iFreqPosition = iFreqPosition + 1
                                    Else
                                        Exit Select
                                    End If
                                    If cmbYearlyFreq.SelectedItem = "first" And iFreqPosition = 1 Then
                                        iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                    End If
                                    If cmbYearlyFreq.SelectedItem = "second" And iFreqPosition = 2 Then
                                        iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                    End If
                                    If cmbYearlyFreq.SelectedItem = "third" And iFreqPosition = 3 Then
                                        iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                    End If
                                    If cmbYearlyFreq.SelectedItem = "fourth" And iFreqPosition = 4 Then
                                        iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                    End If
                                    If cmbYearlyFreq.SelectedItem = "last" Then
                                        If Not iWeekDay = 7 And Not iWeekDay = 1 Then
                                            'Last Monday, Tuesday, ...
                                            If DatePart(DateInterval.Month, DateAdd(DateInterval.Day, 1, dtDate), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) <> iMonth Then
                                                'If tomorrow is from the next month...
                                                iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                                'This also verify for february month
                                            ElseIf iWeekDay = 6 And DatePart(DateInterval.Month, DateAdd(DateInterval.Day, 3, dtDate), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) <> iMonth Then
                                                '.....than the current day is last Friday
                                                iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                            End If
                                        End If
                                    End If

                                Case "weekend day"
                                    If iWeekDay = 7 Or iWeekDay = 1 Then
                                        iFreqPosition = iFreqPosition + 1
                                    Else
                                        Exit Select
                                    End If
                                    If Me.cmbYearlyFreq.SelectedItem = "first" And iFreqPosition = 1 Then
                                        iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                    End If
                                    If Me.cmbYearlyFreq.SelectedItem = "second" And iFreqPosition = 2 Then
                                        iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                    End If
                                    If Me.cmbYearlyFreq.SelectedItem = "third" And iFreqPosition = 3 Then
                                        iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                    End If
                                    If Me.cmbYearlyFreq.SelectedItem = "fourth" And iFreqPosition = 4 Then
                                        iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                    End If
                                    If Me.cmbYearlyFreq.SelectedItem = "last" Then
                                        'Last day of xxxx weekend
                                        If iWeekDay = 7 Or iWeekDay = 1 Then
                                            'that is Saturday or Sunday
                                            If DatePart(DateInterval.Month, DateAdd(DateInterval.Day, 1, dtDate), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) <> iMonth Then
                                                'if tomorrow is from the next month
                                                iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                                'this also verify for february month
                                            ElseIf iWeekDay = 1 And DatePart(DateInterval.Month, DateAdd(DateInterval.Day, 6, dtDate), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) <> iMonth Then
                                                iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                            End If
                                        End If
                                    End If

                                Case Else
                                    'Check Every week 
                                    If Me.cmbYearlyDay.SelectedItem = "Monday" And iWeekDay = 2 Then
                                        iFreqPosition = iFreqPosition + 1
                                    End If
                                    If Me.cmbYearlyDay.SelectedItem = "Tuesday" And iWeekDay = 3 Then
                                        iFreqPosition = iFreqPosition + 1
                                    End If
                                    If Me.cmbYearlyDay.SelectedItem = "Wednesday" And iWeekDay = 4 Then
                                        iFreqPosition = iFreqPosition + 1
                                    End If
                                    If Me.cmbYearlyDay.SelectedItem = "Thursday" And iWeekDay = 5 Then
                                        iFreqPosition = iFreqPosition + 1
                                    End If
                                    If Me.cmbYearlyDay.SelectedItem = "Friday" And iWeekDay = 6 Then
                                        iFreqPosition = iFreqPosition + 1
                                    End If
                                    If Me.cmbYearlyDay.SelectedItem = "Saturday" And iWeekDay = 7 Then
                                        iFreqPosition = iFreqPosition + 1
                                    End If
                                    If Me.cmbYearlyDay.SelectedItem = "Sunday" And iWeekDay = 1 Then
                                        iFreqPosition = iFreqPosition + 1
                                    End If

                                    If (Me.cmbYearlyFreq.SelectedItem = "first" And iFreqPosition = 1) _
                                    Or (Me.cmbYearlyFreq.SelectedItem = "second" And iFreqPosition = 2) _
                                    Or (Me.cmbYearlyFreq.SelectedItem = "third" And iFreqPosition = 3) _
                                    Or (Me.cmbYearlyFreq.SelectedItem = "fourth" And iFreqPosition = 4) Then
                                        iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                        ' As in the monthly rule, setting 5 moves the position
                                        ' past every tested value, so the chosen weekday matches
                                        ' once in the month.
                                        iFreqPosition = 5
                                    End If

                                    'Wow ... From here another problem with "last" ... 
                                    If Me.cmbYearlyFreq.SelectedItem = "last" Then
                                        'Last xxxx of the month
                                        'From now on we must to check if the most duplicate day occurrences
                                        If (Me.cmbYearlyDay.SelectedItem = "Monday" And iWeekDay = 2) _
                                        Or (Me.cmbYearlyDay.SelectedItem = "Tuesday" And iWeekDay = 3) _
                                        Or (Me.cmbYearlyDay.SelectedItem = "Wednesday" And iWeekDay = 4) _
                                        Or (Me.cmbYearlyDay.SelectedItem = "Thursday" And iWeekDay = 5) _
                                        Or (Me.cmbYearlyDay.SelectedItem = "Friday" And iWeekDay = 6) _
                                        Or (Me.cmbYearlyDay.SelectedItem = "Saturday" And iWeekDay = 7) _
                                        Or (Me.cmbYearlyDay.SelectedItem = "Sunday" And iWeekDay = 1) Then
                                            If Not DatePart(DateInterval.Month, DateAdd(DateInterval.Day, 7, dtDate), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) = iMonth Then
                                                iDaysToAdd = fn_add_date(dtDate, iDaysToAdd - 1)
                                                iFreqPosition = 5
                                            End If
                                        End If
                                    End If
                            End Select
                        End If

                        ' The counter only changes on dates passed to fn_add_date, so when it
                        ' reaches zero dtDate is such a date. Leaving before the step keeps that
                        ' date for dtpEnd.
                        If iDaysToAdd = 0 Then
                            Exit Do
                        End If
                        dtDate = DateAdd(DateInterval.Day, 1, dtDate)

                        ' Only the position is reset here. Unlike the monthly branches no months
                        ' are skipped, because the month test already passes over every month
                        ' except the chosen one.
                        If DatePart(DateInterval.Day, dtDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) = 1 Then
                            iFreqPosition = 0
                        End If
                    Loop
                    Me.dtpEnd.DateTime = dtDate
                Else
                    ' End date given, yearly positional rule: the same walk, month filter and
                    ' position counting as above, counting matches up to and including dtpEnd.
                    Dim iTotalDays As Integer = 0
                    Dim iFreqPosition As Integer = fn_start_position(Me.dtpNewStartDate.DateTime, Me.cmbYearlyDay)
                    Dim dtDate As Date = Me.dtpNewStartDate.DateTime
                    Dim iWeekDay As Integer
                    Dim iMonth As Integer
                    Dim iDay As Integer

                    Do While Not dtDate > dtpEnd.DateTime
                        iWeekDay = Weekday(dtDate, FirstDayOfWeek.Sunday)
                        iDay = DatePart(DateInterval.Day, dtDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                        iMonth = DatePart(DateInterval.Month, dtDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)

                        ' Example: 'first Monday' of March from a January start to an end in
                        ' December of the same year. Only March dates reach the cases, the
                        ' position is zero on 1 March, and the first Monday of March is the single
                        ' match.
                        If (cmbYearlyMonth2.SelectedItem = "January" And iMonth = 1) _
                        Or (cmbYearlyMonth2.SelectedItem = "February" And iMonth = 2) _
                        Or (cmbYearlyMonth2.SelectedItem = "March" And iMonth = 3) _
                        Or (cmbYearlyMonth2.SelectedItem = "April" And iMonth = 4) _
                        Or (cmbYearlyMonth2.SelectedItem = "May" And iMonth = 5) _
                        Or (cmbYearlyMonth2.SelectedItem = "June" And iMonth = 6) _
                        Or (cmbYearlyMonth2.SelectedItem = "July" And iMonth = 7) _
                        Or (cmbYearlyMonth2.SelectedItem = "August" And iMonth = 8) _
                        Or (cmbYearlyMonth2.SelectedItem = "September" And iMonth = 9) _
                        Or (cmbYearlyMonth2.SelectedItem = "October" And iMonth = 10) _
                        Or (cmbYearlyMonth2.SelectedItem = "November" And iMonth = 11) _
                        Or (cmbYearlyMonth2.SelectedItem = "December" And iMonth = 12) Then

                            Select Case Me.cmbYearlyDay.SelectedItem

                                Case "day"
                                    If cmbYearlyFreq.SelectedItem = "first" And iDay = 1 Then
                                        iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                    End If
                                    If cmbYearlyFreq.SelectedItem = "second" And iDay = 2 Then
                                        iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                    End If
                                    If cmbYearlyFreq.SelectedItem = "third" And iDay = 3 Then
                                        iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                    End If
                                    If cmbYearlyFreq.SelectedItem = "fourth" And iDay = 4 Then
                                        iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                    End If

                                    If cmbYearlyFreq.SelectedItem = "last" Then
                                        If iMonth = 2 And iDay = Date.DaysInMonth(dtDate.Year, iMonth) Then
                                            iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                        End If
                                        If (iMonth = 4 Or iMonth = 6 Or iMonth = 9 Or iMonth = 11) And iDay = 30 Then
                                            iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                        End If
                                        If (iMonth = 1 Or iMonth = 3 Or iMonth = 5 Or iMonth = 7 Or iMonth = 8 Or iMonth = 10 Or iMonth = 12) And iDay = 31 Then
                                            iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                        End If
                                    End If

                                ' Example for 'third weekday': if 1 March is a Saturday, the
                                ' weekdays run Monday the 3rd, Tuesday the 4th and Wednesday the
                                ' 5th, so the 5th matches.
                                Case "weekday"
                                    If Not iWeekDay = 7 And Not iWeekDay = 1 Then
                                        iFreqPosition = iFreqPosition + 1
                                    Else
                                        Exit Select
                                    End If
                                    If cmbYearlyFreq.SelectedItem = "first" And iFreqPosition = 1 Then
                                        iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                    End If
                                    If cmbYearlyFreq.SelectedItem = "second" And iFreqPosition = 2 Then
                                        iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                    End If
                                    If cmbYearlyFreq.SelectedItem = "third" And iFreqPosition = 3 Then
                                        iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                    End If
                                    If cmbYearlyFreq.SelectedItem = "fourth" And iFreqPosition = 4 Then
                                        iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                    End If
                                    If cmbYearlyFreq.SelectedItem = "last" Then
                                        If Not iWeekDay = 7 And Not iWeekDay = 1 Then
                                            'Last Monday, Tuesday, ...
                                            If DatePart(DateInterval.Month, DateAdd(DateInterval.Day, 1, dtDate), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) <> iMonth Then
                                                'If tomorrow is from the next month...
                                                iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                                'This also verify for february month
                                            ElseIf iWeekDay = 6 And DatePart(DateInterval.Month, DateAdd(DateInterval.Day, 3, dtDate), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) <> iMonth Then
                                                '.....than the current day is last Friday
                                                iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                            End If
                                        End If
                                    End If

                                Case "weekend day"
                                    If iWeekDay = 7 Or iWeekDay = 1 Then
                                        iFreqPosition = iFreqPosition + 1
                                    Else
                                        Exit Select
                                    End If
                                    If cmbYearlyFreq.SelectedItem = "first" And iFreqPosition = 1 Then
                                        iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                    End If
                                    If cmbYearlyFreq.SelectedItem = "second" And iFreqPosition = 2 Then
                                        iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                    End If
                                    If cmbYearlyFreq.SelectedItem = "third" And iFreqPosition = 3 Then
                                        iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                    End If
                                    If cmbYearlyFreq.SelectedItem = "fourth" And iFreqPosition = 4 Then
                                        iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                    End If
                                    If Me.cmbYearlyFreq.SelectedItem = "last" Then
                                        'Last day of xxxx weekend
                                        If iWeekDay = 7 Or iWeekDay = 1 Then
                                            'that is Saturday or Sunday
                                            If DatePart(DateInterval.Month, DateAdd(DateInterval.Day, 1, dtDate), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) <> iMonth Then
                                                'if tomorrow is from the next month
                                                iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                                'this also verify for february month
                                            ElseIf iWeekDay = 1 And DatePart(DateInterval.Month, DateAdd(DateInterval.Day, 6, dtDate), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) <> iMonth Then
                                                iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                            End If
                                        End If
                                    End If

                                ' The item text must match a day name exactly. Any other text
                                ' leaves the position unchanged, and no date matches.
                                Case Else 'Others
                                    'Check Every week 
                                    If Me.cmbYearlyDay.SelectedItem = "Monday" And iWeekDay = 2 Then
                                        iFreqPosition = iFreqPosition + 1
                                    End If
                                    If Me.cmbYearlyDay.SelectedItem = "Tuesday" And iWeekDay = 3 Then
                                        iFreqPosition = iFreqPosition + 1
                                    End If
                                    If Me.cmbYearlyDay.SelectedItem = "Wednesday" And iWeekDay = 4 Then
                                        iFreqPosition = iFreqPosition + 1
                                    End If
                                    If Me.cmbYearlyDay.SelectedItem = "Thursday" And iWeekDay = 5 Then
                                        iFreqPosition = iFreqPosition + 1
                                    End If
                                    If Me.cmbYearlyDay.SelectedItem = "Friday" And iWeekDay = 6 Then
                                        iFreqPosition = iFreqPosition + 1
                                    End If
                                    If Me.cmbYearlyDay.SelectedItem = "Saturday" And iWeekDay = 7 Then
                                        iFreqPosition = iFreqPosition + 1
                                    End If
                                    If Me.cmbYearlyDay.SelectedItem = "Sunday" And iWeekDay = 1 Then
                                        iFreqPosition = iFreqPosition + 1
                                    End If

                                    If (Me.cmbYearlyFreq.SelectedItem = "first" And iFreqPosition = 1) _
                                    Or (Me.cmbYearlyFreq.SelectedItem = "second" And iFreqPosition = 2) _
                                    Or (Me.cmbYearlyFreq.SelectedItem = "third" And iFreqPosition = 3) _
                                    Or (Me.cmbYearlyFreq.SelectedItem = "fourth" And iFreqPosition = 4) Then
                                        iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                        iFreqPosition = 5
                                    End If

                                    'Wow ... From here another problem with "last" ... 
                                    If Me.cmbYearlyFreq.SelectedItem = "last" Then
                                        'Last xxxx of the month
                                        'From now on we must to check if the most duplicate day occurrences
                                        If (Me.cmbYearlyDay.SelectedItem = "Monday" And iWeekDay = 2) _
                                        Or (Me.cmbYearlyDay.SelectedItem = "Tuesday" And iWeekDay = 3) _
                                        Or (Me.cmbYearlyDay.SelectedItem = "Wednesday" And iWeekDay = 4) _
                                        Or (Me.cmbYearlyDay.SelectedItem = "Thursday" And iWeekDay = 5) _
                                        Or (Me.cmbYearlyDay.SelectedItem = "Friday" And iWeekDay = 6) _
                                        Or (Me.cmbYearlyDay.SelectedItem = "Saturday" And iWeekDay = 7) _
                                        Or (Me.cmbYearlyDay.SelectedItem = "Sunday" And iWeekDay = 1) Then
                                            If Not DatePart(DateInterval.Month, DateAdd(DateInterval.Day, 7, dtDate), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) = iMonth Then
                                                iTotalDays = fn_add_date(dtDate, iTotalDays + 1)
                                                iFreqPosition = 5
                                            End If
                                        End If
                                    End If
                            End Select
                        End If

                        dtDate = DateAdd(DateInterval.Day, 1, dtDate)

                        ' The reset runs on every 1st, including those of months outside the
                        ' chosen one. It has no effect there, since the position only moves inside
                        ' the chosen month.
                        If DatePart(DateInterval.Day, dtDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) = 1 Then
                            iFreqPosition = 0
                        End If
                    Loop
                    ' txtOccurrences receives the counter as last returned by fn_add_date, or 0
                    ' when no date matched.
                    Me.txtOccurrences.Value = (iTotalDays)
                End If
            End If
        End If
    End Sub
#End Region ' Methods

End Class
End Namespace
