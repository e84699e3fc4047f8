' Keeps the pets grid in step with the current booking held in gBk. When a row's book_in cell is
' edited, the booking columns for that row are cleared or filled from gBk and the form's training
' fields. pr_refresh marks every pet already in gBk.aPets as booked and fills its columns from
' that pet's own entry. pr_warning, called after a refresh and on each row focus change, fills the
' warning label and expiry status captions from the focused row.
Namespace PA
Partial Public Class frmXPet
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs while book_in is being edited. bIgnoreChange is True only for the span of the cascaded
    ''' cell writes below and is reset at the end.
    ''' </summary>
    Private Sub viewPets_CellValueChanging(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles viewPets.CellValueChanging

        bIgnoreChange = True

        If viewPets.FocusedColumn.FieldName = "book_in" Then
            ' An emptied book_in un-books the pet, so every boarding, training, club and extra
            ' column is blanked. Date columns get the text #1970-01-01# rather than a blank.
            If e.Value = "" Then
                viewPets.SetFocusedRowCellValue("bi_checkin_date", "#1970-01-01#")
                viewPets.SetFocusedRowCellValue("bi_est_checkin_time", "")
                viewPets.SetFocusedRowCellValue("bi_checkout_date", "#1970-01-01#")
                viewPets.SetFocusedRowCellValue("bi_est_checkout_time", "")
                viewPets.SetFocusedRowCellValue("tr_name", "")
                viewPets.SetFocusedRowCellValue("ti_startdate", "#1970-01-01#")
                viewPets.SetFocusedRowCellValue("ti_day", "")
                viewPets.SetFocusedRowCellValue("ti_time", "")
                viewPets.SetFocusedRowCellValue("club_name", "")
                viewPets.SetFocusedRowCellValue("cd_date", "#1970-01-01#")
                viewPets.SetFocusedRowCellValue("cd_day", "")
                viewPets.SetFocusedRowCellValue("cd_time", "")
                viewPets.SetFocusedRowCellValue("medication", "")
                viewPets.SetFocusedRowCellValue("heating", "")
                viewPets.SetFocusedRowCellValue("groom", "")
            Else
                ' Any other value books the pet using the booking's defaults, chosen by booking
                ' type. A type other than Boarding, Training or Clubs leaves the row's other cells
                ' untouched.
                If gBk.sBookingType = "Boarding" Then
                    viewPets.SetFocusedRowCellValue("bi_checkin_date", gBk.dStartDate)
                    viewPets.SetFocusedRowCellValue("bi_est_checkin_time", gBk.dStartTime)
                    viewPets.SetFocusedRowCellValue("bi_checkout_date", gBk.dEndDate)
                    viewPets.SetFocusedRowCellValue("bi_est_checkout_time", gBk.dEndTime)
                ElseIf gBk.sBookingType = "Training" Then
                    ' Training values come from the form's sTraining fields, not from gBk.
                    viewPets.SetFocusedRowCellValue("tr_name", sTrainingCourse)
                    viewPets.SetFocusedRowCellValue("ti_startdate", sTrainingStartDate)
                    viewPets.SetFocusedRowCellValue("ti_day", sTrainingDay)
                    viewPets.SetFocusedRowCellValue("ti_time", sTrainingTime)
                ElseIf gBk.sBookingType = "Clubs" Then
                    viewPets.SetFocusedRowCellValue("club_name", gBk.sClubName)
                    viewPets.SetFocusedRowCellValue("cd_date", gBk.dStartDate)
                    ' The day column is derived by passing the club start date to fn_dayofweek.
                    viewPets.SetFocusedRowCellValue("cd_day", fn_dayofweek(gBk.dStartDate))
                    viewPets.SetFocusedRowCellValue("cd_time", gBk.dStartTime)
                Else
                End If
            End If
        End If
        bIgnoreChange = False
    End Sub

    ''' <summary>
    ''' Draws the inoculations cell in bold red whenever its text is anything other than exactly OK,
    ''' including blank.
    ''' </summary>
    Private Sub viewPets_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles viewPets.RowCellStyle
        If e.Column.FieldName = "inoculations" Then
            If e.CellValue <> "OK" Then
                e.Appearance.Font = New Font(e.Appearance.Font, FontStyle.Bold)
                e.Appearance.ForeColor = Color.Red
            End If
        End If
    End Sub

    ''' <summary>
    ''' Matches each booked pet to grid rows by pet_no. The outer loop runs from 0 to UBound minus
    ''' 1, so the entry at the array's upper bound is never read.
    ''' </summary>
    Private Sub pr_refresh()
        Dim i, j As Integer

        For i = 0 To UBound(gBk.aPets) - 1
            For j = 0 To viewPets.RowCount - 1

                ' Every row with a matching pet_no is marked Y and filled, using that pet's own
                ' dates rather than the booking header's.
                If gBk.aPets(i).iPetno = viewPets.GetRowCellValue(j, "pet_no") Then
                    viewPets.SetRowCellValue(j, "book_in", "Y")
                    If gBk.sBookingType = "Boarding" Then
                        viewPets.SetRowCellValue(j, "bi_checkin_date", gBk.aPets(i).dStartDate)
                        viewPets.SetRowCellValue(j, "bi_est_checkin_time", gBk.aPets(i).dStartTime)
                        viewPets.SetRowCellValue(j, "bi_checkout_date", gBk.aPets(i).dEndDate)
                        viewPets.SetRowCellValue(j, "bi_est_checkout_time", gBk.aPets(i).dEndTime)
                        ' The flags are shown differently: medication as Yes, heating and groom as
                        ' Y. A False flag blanks the cell.
                        If gBk.aPets(i).bMedication Then
                            viewPets.SetRowCellValue(j, "medication", "Yes")
                        Else
                            viewPets.SetRowCellValue(j, "medication", "")
                        End If
                        If gBk.aPets(i).bHeating Then
                            viewPets.SetRowCellValue(j, "heating", "Y")
                        Else
                            viewPets.SetRowCellValue(j, "heating", "")
                        End If
                        ' Groom is blanked first and set to Y only when bGroom is True.
                        viewPets.SetRowCellValue(j, "groom", "")
                        If gBk.aPets(i).bGroom Then
                            viewPets.SetRowCellValue(j, "groom", "Y")
                        End If
                    ElseIf gBk.sBookingType = "Training" Then
                        viewPets.SetRowCellValue(j, "tr_name", sTrainingCourse)
                        viewPets.SetRowCellValue(j, "ti_startdate", sTrainingStartDate)
                        viewPets.SetRowCellValue(j, "ti_day", sTrainingDay)
                        viewPets.SetRowCellValue(j, "ti_time", sTrainingTime)
                    ElseIf gBk.sBookingType = "Clubs" Then
                        viewPets.SetRowCellValue(j, "club_name", gBk.sClubName)
                        viewPets.SetRowCellValue(j, "cd_date", gBk.aPets(i).dStartDate)
                        viewPets.SetRowCellValue(j, "cd_day", fn_dayofweek(gBk.aPets(i).dStartDate))
                        viewPets.SetRowCellValue(j, "cd_time", gBk.aPets(i).dStartTime)
                    Else
                    End If
                End If
            Next
        Next
        ' Runs once, after all writes, so the labels reflect the focused row's final values.
        pr_warning()
    End Sub

    ''' <summary>
    ''' Moving to another row re-reads its warning and expiry values.
    ''' </summary>
    Private Sub viewPets_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles viewPets.FocusedRowChanged
        pr_warning()
    End Sub

    Private Sub pr_warning()
        ' All three captions are cleared first, so no text from the previous row remains.
        lblWarning.Text = ""
        ssExpire.Caption = ""
        ssWillExpire.Caption = ""

        ' A negative handle means no data row is focused, so the captions stay empty.
        If viewPets.FocusedRowHandle < 0 Then Exit Sub

        ' Appending an empty string lets a missing warning compare as empty. The prefixed text is
        ' also kept in sWarning.
        If viewPets.GetFocusedRowCellValue("pet_warning") & "" <> "" Then
            lblWarning.Text = "Warning: " & viewPets.GetFocusedRowCellValue("pet_warning")
            sWarning = "Warning: " & viewPets.GetFocusedRowCellValue("pet_warning")
        End If

        ' Each expiry caption is set only when its column holds text.
        If viewPets.GetFocusedRowCellValue("expired") <> "" Then ssExpire.Caption = "Expired: " & viewPets.GetFocusedRowCellValue("expired")

        If viewPets.GetFocusedRowCellValue("will_expire") <> "" Then ssWillExpire.Caption = "Will Expire: " & viewPets.GetFocusedRowCellValue("will_expire")

    End Sub


End Class
End Namespace
