Imports DevExpress.XtraEditors.Controls
Imports System.Data.OleDb

Namespace PA
Partial Public Class frmXRecurring
    Inherits DevExpress.XtraEditors.XtraForm

    ' yearly has an array with booking dates in 1 month spaces (to find overlapping)
    ' use same array to create the bookings

    Public Overloads Function ShowDialog(ByVal pBkNo As Integer) As DialogResult
        ' The booking number must be stored before the base ShowDialog runs, because the Load
        ' handler reads it to fetch the booking.
        iBkNo = pBkNo

        Return MyBase.ShowDialog()
    End Function

    Private Sub frmXRecurring_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        inifile.pr_save_form(Me)
        MyBase.Dispose()
    End Sub

    Private Sub frmXRecurring_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inifile.pr_load_form(Me)

        ' --------------------------------------
        ' display original booking information
        Dim objRead As OleDbDataReader
        objRead = common.fn_select("select * from tblcustomer, tblpet, tblbookingitem, tblbooking where cust_no=pet_cust_no and bi_pet_no=pet_no and bi_bk_no=bk_no and bk_no=" & iBkNo)

        ' The join returns one row per pet on the booking, so the booking fields repeat and the
        ' last row's values remain; only the pet names build up.
        While (objRead.Read())
            iCustNo = objRead("cust_no")
            txtCustomer.Text = objRead("cust_title") & " " & objRead("cust_forename") & " " & objRead("cust_surname")

            ' The first pet name goes in without a leading comma, and later ones are appended
            ' after ", ".
            If txtPets.Text = "" Then
                txtPets.Text = objRead("pet_name")
            Else
                txtPets.Text = txtPets.Text & ", " & objRead("pet_name")
            End If

            ' The original dates are kept as text and later parsed back with CDate for the length
            ' and overlap checks.
            txtStartDate.Text = objRead("bk_start_date")
            txtEndDate.Text = objRead("bk_end_date")
            txtStartTime.Text = objRead("bk_start_time")
            txtEndTime.Text = objRead("bk_end_time")

            sBkAlloc = objRead("bk_alloc")
            sBkType = objRead("bk_type")
        End While

        objRead.Close()


        ' --------------------------------------
        ' BOARDING booking ONLY

        If Not sBkType = "B" Then
            ' not boarding, so disable boarding options
            grpBoarding.Enabled = False
        End If

        ' The new start date defaults to today.
        dtpNewStartDate.DateTime = Today()

    End Sub

    Private Sub tab_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles tab.SelectedPageChanged
        ' The end date is recalculated whenever the tab changes.
        pr_calc_end_date()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel

    End Sub

    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        Dim iDays As Integer
        Dim dStartDate, dEndDate, dEndDate1 As Date
        Dim iResponse As DialogResult
        ' A VB array bound is the upper index, so these hold Count + 1 slots; only 0 to Count - 1
        ' are filled.
        Dim lStartDate(lstRecurDates.Count) As Date
        Dim lEndDate(lstRecurDates.Count) As Date
        Dim lDays(lstRecurDates.Count) As Integer

        ' --------------------------------------------
        ' first check for overlapping booking dates

        ' 2 loops:
        ' 1st loop loads dates into arrays first
        ' 2nd loop checks each date against preceding dates


        ' -------------------------------
        ' 1st loop loads dates into arrays first
        For i As Integer = 0 To lstRecurDates.Count - 1

            dStartDate = CDate(lstRecurDates(i))
            lStartDate(i) = dStartDate

            ' find end date to check for overlap

            ' if boarding, and options = deduct days, don't work out end date on 1 month basis
            ' just use difference between dates (ie. maintain same dates month after month,
            ' but deduct days from each visit)
            If Not grpBoarding.Enabled Or (rgBoarding2.EditValue = "keep") Then
                ' use no of days in original booking to calculate end date here
                ' NOT using start date + 1 month - days (eg. 20 Apr - day before 20 May)
                ' but using start date + end date days (eg. 20 Apr - 30 Apr)
                ' original booking -> bk_start_date & bk_end_date
                iDays = DateDiff(DateInterval.Day, CDate(txtStartDate.Text), CDate(txtEndDate.Text)) + 1

            Else
                ' not keeping same number of days
                ' just make one month long

                ' +1 month - days (eg. 20 Apr - 19 May)
                ' so if +1 month - 1 day should be equal to start date,
                ' then it's a date overlap
                dEndDate1 = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, dStartDate))

                ' number of days in booking
                iDays = DateDiff(DateInterval.Day, dStartDate, dEndDate1) + 1

            End If

            ' lDays is an inclusive day count. In month mode, a 20 Apr start ends on 19 May,
            ' giving 30 days.
            lDays(i) = iDays

            ' end date is 1 day before +1 month start date (need to make end date inclusive)
            ' end date - should be start date + days - 1
            ' must set days to integer!
            dEndDate = DateAdd(DateInterval.Day, lDays(i) - 1, dStartDate)
            ' The end date is the start date plus days - 1. For example, 11 days from 20 Apr ends
            ' on 30 Apr.
            lEndDate(i) = dEndDate

            ' check for overlapping dates
            ' start date in between original (start & end date)
            ' end date in between original (start & end date)
            If (lStartDate(i) <= CDate(txtEndDate.Text) And lEndDate(i) >= CDate(txtStartDate.Text)) Then

                ' show start & end dates of new booking
                MsgBox("There is an overlap of dates between a recurring booking and the original booking:" & vbNewLine & vbNewLine & lStartDate(i) & " - " & lEndDate(i), MsgBoxStyle.Exclamation)

                ' Returning here leaves the dialog open, and nothing has been written yet.
                Return

            End If

            ' check for overlap with all preceding dates
            ' don't need to check item 0
            If i > 0 Then

                ' start date in between preceding dates (start & end date)
                ' end date in between preceding dates (start & end date)
                If lStartDate(i) <= lEndDate(i - 1) And lEndDate(i) >= lStartDate(i - 1) Then

                    ' show start & end dates of new booking
                    MsgBox("There is an overlap of dates between recurring bookings:" & vbNewLine & vbNewLine & lStartDate(i - 1) & " - " & lEndDate(i - 1) & vbNewLine & lStartDate(i) & " - " & lEndDate(i), MsgBoxStyle.Exclamation)

                    ' This check compares each date only with the one just before it, and
                    ' returning writes nothing.
                    Return

                End If

            End If

        Next

        ' -----------------------------------------
        ' CONFIRM OKAY TO GO AHEAD

        ' concatenate dates for display to user in msg box
        Dim sDates As String = ""
        For i As Integer = 0 To lstDates.Items.Count - 1
            ' A list of more than 10 dates shows the first 5, then "...", then the last 5. With 12
            ' dates that is indexes 0-4, "...", then 7-11; index 6 is dropped.
            If lstDates.Items.Count > 10 Then
                ' truncate list in the middle
                ' show first 5 and last 5
                If i < 5 Then
                    sDates = sDates & vbNewLine & lstDates.Items(i)
                ElseIf i = 5 Then
                    sDates = sDates & vbNewLine & "..."
                ElseIf i > lstDates.Items.Count - 6 Then
                    sDates = sDates & vbNewLine & lstDates.Items(i)
                End If
            Else
                sDates = sDates & vbNewLine & lstDates.Items(i)
            End If
        Next

        Dim sMsg1 As String

        ' boarding, ask for boarding options
        If sBkType = "B" Then

            sMsg1 = "1) " & rgBoarding1.Text & vbNewLine

            ' does it have an allocation option ?
            If (rgBoarding1.EditValue = "leave") Then
                sMsg1 = "1) Leave runs unallocated" & vbNewLine
            Else
                sMsg1 = "1) Allocate run used on last day of booking" & vbNewLine
            End If

            ' is boarding option allowed ?
            If (rgBoarding2.EditValue = "keep") Then
                sMsg1 = sMsg1 & "2) Keep same size booking (number of days)" & vbNewLine
            Else
                sMsg1 = sMsg1 & "2) Make booking one month long" & vbNewLine
            End If

            iResponse = MsgBox("Please confirm that you wish to" & vbNewLine & sMsg1 & "3) Create a recurring booking for the following dates: " & vbNewLine & sDates, MsgBoxStyle.Question + MsgBoxStyle.YesNo)

        Else
            iResponse = MsgBox("Please confirm that you wish to create a recurring booking for the following dates: " & vbNewLine & sDates, MsgBoxStyle.Question + MsgBoxStyle.YesNo)

        End If


        ' Answering No stops here, before the transaction starts, so no booking is created.
        If iResponse = DialogResult.No Then Return


        ' -----------------------------------------
        ' CREATE BOOKINGS

        common.pr_begin_transaction()

        Try
            For i As Integer = 0 To lstRecurDates.Count - 1

                ' All bookings are created inside one transaction, which is committed only after
                ' the loop finishes.
                pr_create_booking(lStartDate(i), lEndDate(i), lDays(i))

            Next
            common.pr_commit_transaction()
        Catch ex As Exception
            ' A failed copy undoes every booking made so far, and the dialog stays open.
            If common.gInsideTrans Then common.pr_rollback_transaction()
            MsgBox("An error occurred creating the recurring bookings: " & vbCrLf & ex.Message)
            Return
        End Try

        ' ask to preview run overload report for checking
        If (rgBoarding1.EditValue = "allocate") Then
            If MsgBox("Would you like to preview the Run Overload report for this customer ?" & vbNewLine & "This will show if pets from other bookings are using the same runs.", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' show preview for the whole range of new bookings
                reports.pr_runreport_runoverload(lStartDate(0), lEndDate(lstRecurDates.Count - 1), iCustNo, "Preview")
            End If
        End If

        ' Setting DialogResult closes the modal dialog and reports success to the caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub
End Class
End Namespace
