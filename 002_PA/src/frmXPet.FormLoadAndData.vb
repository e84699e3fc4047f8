' Loads and prepares the pet-selection grid for the booking held in gBk, and copies date and time
' edits from one booked pet to the others. frmPet_Load sets up the custom fields and the visible
' columns for the booking type, then calls pr_load_training (Training only), pr_load_data and
' pr_refresh in that order. pr_load_data builds one row per pet of the customer, drops deceased
' pets that are not part of the booking, and sets the inoculation status for Boarding.
' viewPets_CellValueChanged uses pr_actual_times to skip pets whose arrival or departure has
' already been recorded. bIgnoreChange is shared by load and edit code so that changes made by the
' code itself are not treated as user edits.
Imports System.Data.OleDb
Namespace PA
Partial Public Class frmXPet
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmPet_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inifile.pr_load_form(Me)
        editTime.EditValueChangedDelay = 2000

        ' Each custom slot is configured here and then filled below with the same three numbers,
        ' so a slot's numbers must be changed in both calls together.
        common.pr_set_custom_field(268, lblCustom1, txtCustom1, chkCustom1, dtpCustom1, 269, 286)
        common.pr_set_custom_field(270, lblCustom2, txtCustom2, chkCustom2, dtpCustom2, 271, 287)
        common.pr_set_custom_field(272, lblCustom3, txtCustom3, chkCustom3, dtpCustom3, 273, 288)
        common.pr_set_custom_field(274, lblCustom4, txtCustom4, chkCustom4, dtpCustom4, 275, 289)
        common.pr_set_custom_field(276, lblCustom5, txtCustom5, chkCustom5, dtpCustom5, 277, 290)
        common.pr_set_custom_field(278, lblCustom6, txtCustom6, chkCustom6, dtpCustom6, 279, 291)
        common.pr_set_custom_field(280, lblCustom7, txtCustom7, chkCustom7, dtpCustom7, 281, 292)
        common.pr_set_custom_field(282, lblCustom8, txtCustom8, chkCustom8, dtpCustom8, 283, 293)
        common.pr_set_custom_field(284, lblCustom9, txtCustom9, chkCustom9, dtpCustom9, 285, 294)

        common.pr_load_custom_data(268, common.gBk.sCustom1, txtCustom1, chkCustom1, dtpCustom1, 269, 286)
        common.pr_load_custom_data(270, common.gBk.sCustom2, txtCustom2, chkCustom2, dtpCustom2, 271, 287)
        common.pr_load_custom_data(272, common.gBk.sCustom3, txtCustom3, chkCustom3, dtpCustom3, 273, 288)
        common.pr_load_custom_data(274, common.gBk.sCustom4, txtCustom4, chkCustom4, dtpCustom4, 275, 289)
        common.pr_load_custom_data(276, common.gBk.sCustom5, txtCustom5, chkCustom5, dtpCustom5, 277, 290)
        common.pr_load_custom_data(278, common.gBk.sCustom6, txtCustom6, chkCustom6, dtpCustom6, 279, 291)
        common.pr_load_custom_data(280, common.gBk.sCustom7, txtCustom7, chkCustom7, dtpCustom7, 281, 292)
        common.pr_load_custom_data(282, common.gBk.sCustom8, txtCustom8, chkCustom8, dtpCustom8, 283, 293)
        common.pr_load_custom_data(284, common.gBk.sCustom9, txtCustom9, chkCustom9, dtpCustom9, 285, 294)

        ' When the form's ini section has no ShowCustomFields entry, the custom menu handler runs
        ' as if the item had been clicked.
        If inifile.fn_ini_read(Me.Name, "ShowCustomFields") = "" Then
            mnuCustom_ItemClick(Nothing, Nothing)
        End If

        ' Stays True until the end of load, so the cell writes made by pr_load_data and pr_refresh
        ' are ignored by viewPets_CellValueChanged.
        bIgnoreChange = True
        Me.ssExpire.Caption = ""
        Me.ssWillExpire.Caption = ""
        Me.lblWarning.Text = ""
        grpBkType.Text = gBk.sBookingType
        Me.Text = "Pets (" & gBk.sCustTitle & " " & gBk.sCustSurname & ")"
        inifile.pr_version(Me)
        Dim iColPos As Integer
        Dim i As Integer
        ' Every column is hidden first and only the columns listed below are shown. iColPos gives
        ' each one the next position, so the order of these lines is the left-to-right order in
        ' the grid.
        For i = 0 To viewPets.Columns.Count - 1
            viewPets.Columns(i).Visible = False
        Next
        iColPos = 0

        viewPets.Columns("pet_name").VisibleIndex = iColPos : iColPos = iColPos + 1
        viewPets.Columns("spec_desc").VisibleIndex = iColPos : iColPos = iColPos + 1
        viewPets.Columns("book_in").VisibleIndex = iColPos : iColPos = iColPos + 1
        viewPets.Columns("breed_desc").VisibleIndex = iColPos : iColPos = iColPos + 1

        Select Case gBk.sBookingType
            Case "Boarding"
                viewPets.Columns("bi_checkin_date").VisibleIndex = iColPos : iColPos = iColPos + 1
                viewPets.Columns("bi_checkout_date").VisibleIndex = iColPos : iColPos = iColPos + 1
                viewPets.Columns("bi_est_checkin_time").VisibleIndex = iColPos : iColPos = iColPos + 1
                viewPets.Columns("bi_est_checkout_time").VisibleIndex = iColPos : iColPos = iColPos + 1
                viewPets.Columns("pet_age").VisibleIndex = iColPos : iColPos = iColPos + 1

                viewPets.Columns("medication").VisibleIndex = iColPos : iColPos = iColPos + 1
                viewPets.Columns("heating").VisibleIndex = iColPos : iColPos = iColPos + 1
                viewPets.Columns("inoculations").VisibleIndex = iColPos : iColPos = iColPos + 1
                viewPets.Columns("groom").VisibleIndex = iColPos : iColPos = iColPos + 1
                viewPets.Columns("pet_isolate").VisibleIndex = iColPos : iColPos = iColPos + 1
                viewPets.Columns("pet_notes").VisibleIndex = iColPos : iColPos = iColPos + 1
                ' Sorting is switched off on the four boarding date and time columns.
                viewPets.Columns("bi_checkin_date").OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
                viewPets.Columns("bi_checkout_date").OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
                viewPets.Columns("bi_est_checkin_time").OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
                viewPets.Columns("bi_est_checkout_time").OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False

            Case "Training"
                viewPets.Columns("tr_name").VisibleIndex = iColPos : iColPos = iColPos + 1
                viewPets.Columns("ti_startdate").VisibleIndex = iColPos : iColPos = iColPos + 1
                viewPets.Columns("ti_day").VisibleIndex = iColPos : iColPos = iColPos + 1
                viewPets.Columns("ti_time").VisibleIndex = iColPos : iColPos = iColPos + 1
                viewPets.Columns("pet_notes").VisibleIndex = iColPos : iColPos = iColPos + 1

            Case "Clubs"
                viewPets.Columns("club_name").VisibleIndex = iColPos : iColPos = iColPos + 1
                viewPets.Columns("cd_date").VisibleIndex = iColPos : iColPos = iColPos + 1
                viewPets.Columns("cd_day").VisibleIndex = iColPos : iColPos = iColPos + 1
                viewPets.Columns("cd_time").VisibleIndex = iColPos : iColPos = iColPos + 1
                viewPets.Columns("pet_notes").VisibleIndex = iColPos : iColPos = iColPos + 1
        End Select

        ' Training details are read before the grid is loaded and refreshed.
        If gBk.sBookingType = "Training" Then
            pr_load_training()
        End If

        pr_load_data()
        pr_refresh()

        ' aPets is sized to the same upper bound as gBk.aPets and filled from it.
        ReDim aPets(UBound(gBk.aPets))
        gBk.aPets.CopyTo(aPets, 0)
        ' The grid layout is stored per booking type, keyed by its first letter, for example "B"
        ' for Boarding.
        inifile.pr_load_grid(Me, viewPets, Mid(gBk.sBookingType, 1, 1))
        bIgnoreChange = False
        bLoaded = True
    End Sub

    Private Sub pr_load_training()
        ' Only the first row of the join is read. It assumes that gBk.iTrainItemNo matches a
        ' training item.
        Dim rsTmp As OleDb.OleDbDataReader = common.fn_select("select * from tbltraining, tbltrainitem where ti_no=" & gBk.iTrainItemNo & " and tr_no=ti_tr_no")
        rsTmp.Read()
        ' The day checks run in order from Monday to Sunday and each one overwrites the last. If
        ' ti_mon and ti_thu both hold a time, Thursday's time and name are kept.
        sTrainingTime = ""
        sTrainingDay = ""
        If rsTmp.Item("ti_mon") <> "" Then
            sTrainingTime = rsTmp.Item("ti_mon")
            sTrainingDay = fn_monday()
        End If
        If rsTmp.Item("ti_tue") <> "" Then
            sTrainingTime = rsTmp.Item("ti_tue")
            sTrainingDay = fn_tuesday()
        End If
        If rsTmp.Item("ti_wed") <> "" Then
            sTrainingTime = rsTmp.Item("ti_wed")
            sTrainingDay = fn_wednesday()
        End If
        If rsTmp.Item("ti_thu") <> "" Then
            sTrainingTime = rsTmp.Item("ti_thu")
            sTrainingDay = fn_thursday()
        End If
        If rsTmp.Item("ti_fri") <> "" Then
            sTrainingTime = rsTmp.Item("ti_fri")
            sTrainingDay = fn_friday()
        End If
        If rsTmp.Item("ti_sat") <> "" Then
            sTrainingTime = rsTmp.Item("ti_sat")
            sTrainingDay = fn_saturday()
        End If
        If rsTmp.Item("ti_sun") <> "" Then
            sTrainingTime = rsTmp.Item("ti_sun")
            sTrainingDay = fn_sunday()
        End If

        sTrainingCourse = rsTmp.Item("tr_name")
        sTrainingStartDate = rsTmp.Item("ti_startdate")
        rsTmp.Close()
    End Sub

    Private Sub pr_load_data()
        Me.Cursor = Cursors.WaitCursor
        Dim i As Integer, j As Integer

        ' Besides the real pet columns, the query returns fixed placeholder values (a 1970-01-01
        ' date, empty strings, 'None' for inoculations). This means every column named in
        ' frmPet_Load exists whatever the booking type.
        Dim sSQL As String = "select pet_no, pet_name, spec_desc, '' as book_in, breed_desc, " &
                common.fn_SQLdate("1970-01-01") & " as bi_checkin_date, " &
                common.fn_SQLdate("1970-01-01") & " as bi_est_checkin_time, " &
                common.fn_SQLdate("1970-01-01") & " as bi_checkout_date, " &
                common.fn_SQLdate("1970-01-01") & " as bi_est_checkout_time, '' as medication, '' as heating, " &
                "'None' as inoculations, '' as groom, pet_isolate, pet_warning, pet_notes, " &
                "'' as expired,'' as will_expire, pet_deceased, pet_dob, " &
                "'' as pet_age, " &
                "'' as tr_name, " & common.fn_SQLdate("1970-01-01") & " as ti_startdate, " & common.fn_SQLdate("1970-01-01") & " as ti_time, '' as ti_day, " &
                "'' as club_name, " & common.fn_SQLdate("1970-01-01") & " as cd_date, " & common.fn_SQLdate("1970-01-01") & " as cd_time, '' as cd_day " &
                "from tblpet, tblspecies, tblbreed " &
                "where pet_cust_no=" & gBk.iCustNo & " and pet_spec_no=spec_no and pet_breed_no=breed_no " &
                "and breed_spec_no=spec_no order by spec_desc, pet_name"
        Dim rsTmp As OleDb.OleDbDataReader

        ' The data source is cleared before the new result is bound.
        gcPets.DataSource = Nothing
        gcPets.DataSource = common.fn_select_da(sSQL)


        ' For each row the age is computed from pet_dob. A deceased pet is kept only when its
        ' number is found in gBk.aPets, so it stays visible if it is already on this booking.
        For i = 0 To viewPets.RowCount - 1
            viewPets.SetRowCellValue(i, "pet_age", common.fn_pet_age(viewPets.GetRowCellValue(i, "pet_dob")))
            Dim bDeceasedNotAttending As Boolean = False
            If viewPets.GetRowCellValue(i, "pet_deceased") = "Y" Then
                Dim iPetNo As Integer = viewPets.GetRowCellValue(i, "pet_no")
                ' Looks for this pet number among the booking's pets and stops at the first match.
                For j = 0 To UBound(gBk.aPets) - 1
                    If iPetNo = gBk.aPets(j).iPetno Then
                        bDeceasedNotAttending = True
                        Exit For
                    End If
                Next
            End If

            If viewPets.GetRowCellValue(i, "pet_deceased") = "Y" And bDeceasedNotAttending = False Then
                ' After a row is deleted, the next row moves into index i. Stepping i back means
                ' that row is checked on the next pass.
                viewPets.DeleteRow(i)
                i = i - 1
            Else
                ' The stored Y/N flag is replaced with display text: "Yes" for Y and blank for
                ' anything else.
                If viewPets.GetRowCellValue(i, "pet_isolate") = "Y" Then
                    viewPets.SetRowCellValue(i, "pet_isolate", "Yes")
                Else
                    viewPets.SetRowCellValue(i, "pet_isolate", "")
                End If
            End If
        Next

        If gBk.sBookingType = "Boarding" Then
            ' Only mandatory inoculations for this customer's pets are read. Each record is
            ' matched to its grid row by pet number.
            rsTmp = common.fn_select("select pi_pet_no, pi_innoculation_date, inn_duration_months, inn_desc " &
                    "from tblpetinnoculation, tblpet, tblinnoculation where pi_pet_no=pet_no and inn_mandatory='Y' " &
                    "and pet_cust_no=" & gBk.iCustNo & " and inn_no=pi_inn_no ")
            While rsTmp.Read
                Dim sTmp As String
                For i = 0 To viewPets.RowCount - 1
                    If viewPets.GetRowCellValue(i, "pet_no") = rsTmp.Item("pi_pet_no") Then
                        ' The expiry date is the inoculation date plus inn_duration_months. If
                        ' that date is before today, the row is marked Expired and the description
                        ' is added to the comma-separated "expired" list.
                        If DateDiff(DateInterval.Day, Today, DateAdd(DateInterval.Month, rsTmp.Item("inn_duration_months"), rsTmp.Item("pi_innoculation_date"))) < 0 Then
                            viewPets.SetRowCellValue(i, "inoculations", "Expired")
                            sTmp = viewPets.GetRowCellValue(i, "expired")
                            sTmp = sTmp & IIf(sTmp = "", "", ", ") & rsTmp.Item("inn_desc")
                            viewPets.SetRowCellValue(i, "expired", sTmp)

                        ElseIf DateDiff(DateInterval.Day, gBk.dEndDate, DateAdd(DateInterval.Month, rsTmp.Item("inn_duration_months"), rsTmp.Item("pi_innoculation_date"))) < 0 Then
                            viewPets.SetRowCellValue(i, "inoculations", "Will Expire")
                            sTmp = viewPets.GetRowCellValue(i, "will_expire")
                            sTmp = sTmp & IIf(sTmp = "", "", ", ") & rsTmp.Item("inn_desc")
                            viewPets.SetRowCellValue(i, "will_expire", sTmp)

                        Else
                            ' Only a status of "None" is changed to "OK". A pet with no matching
                            ' mandatory record therefore keeps "None".
                            If viewPets.GetRowCellValue(i, "inoculations") = "None" Then
                                viewPets.SetRowCellValue(i, "inoculations", "OK")
                            End If
                        End If
                    End If
                Next
            End While
            rsTmp.Close()
        End If
        ' The count is taken after deceased rows have been removed.
        ssRows.Caption = "Rows: " & viewPets.RowCount
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Returns the recorded check-in and check-out times for the pet in row iRow, taken from the
    ''' booking's pet entries. "00:00" means no time has been recorded, and callers test for that
    ''' value.
    ''' </summary>
    Private Sub pr_actual_times(iRow As Integer, ByRef dIn As Date, ByRef dOut As Date)
        dIn = "00:00"
        dOut = "00:00"
        Dim iPetNo As Integer = viewPets.GetRowCellValue(iRow, "pet_no")
        ' The first pet in gBk.aPets with a matching pet number supplies both times. With no
        ' match, both stay "00:00".
        For i = 0 To UBound(gBk.aPets) - 1
            If iPetNo = gBk.aPets(i).iPetno Then
                dIn = gBk.aPets(i).dCheckInTime
                dOut = gBk.aPets(i).dCheckOutTime
                Exit For
            End If
        Next
    End Sub

    Private Sub viewPets_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles viewPets.CellValueChanged
        ' This guard skips changes made during load and the writes made by the copying loop below.
        ' Without it, each of those writes would raise the prompt again.
        If bIgnoreChange = True Then
            Exit Sub
        End If

        ' Counts the rows marked for booking. With exactly one booked row there is nothing to copy
        ' to, so the handler stops.
        Dim iCount As Integer = 0
        For i = 0 To viewPets.RowCount - 1
            If viewPets.GetRowCellValue(i, "book_in") = "Y" Then
                iCount = iCount + 1
            End If
        Next
        If iCount = 1 Then
            Exit Sub
        End If

        ' Only the four boarding date and time columns can be copied to other rows, and each asks
        ' for confirmation first. Any other column ends the handler here.
        If e.Column.FieldName = "bi_checkin_date" Then
            If MsgBox("Do you want to set all arrival dates to this value?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                Exit Sub
            End If

        ElseIf e.Column.FieldName = "bi_est_checkin_time" Then
            If MsgBox("Do you want to set all arrival times to this value?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                Exit Sub
            End If

        ElseIf e.Column.FieldName = "bi_checkout_date" Then
            If MsgBox("Do you want to set all leaving dates to this value?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                Exit Sub
            End If


        ElseIf e.Column.FieldName = "bi_est_checkout_time" Then
            If MsgBox("Do you want to set all leaving times to this value?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                Exit Sub
            End If
        Else
            Exit Sub
        End If
        ' Set before writing so the SetRowCellValue calls below do not run this handler again.
        bIgnoreChange = True

        ' The value goes to every other booked row except the one the user edited.
        For i = 0 To viewPets.RowCount - 1
            If viewPets.GetRowCellValue(i, "book_in") = "Y" And i <> e.RowHandle Then
                Dim dActIn As Date, dActOut As Date
                pr_actual_times(i, dActIn, dActOut)
                If e.Column.FieldName = "bi_checkin_date" Then
                    ' A new arrival date is applied only to pets with no recorded check-in. It is
                    ' refused when it falls after that row's departure date, for example an
                    ' arrival on the 10th against a departure on the 8th, and an alert names the
                    ' pet instead.
                    If dActIn = "00:00" Then
                        If e.Value > viewPets.GetRowCellValue(i, "bi_checkout_date") Then
                            frmXMainMDI.AlertMsg.Show(frmXMainMDI, "LanreLix", "Cannot update row for " & UCase(viewPets.GetRowCellValue(i, "pet_name")))
                        Else
                            viewPets.SetRowCellValue(i, e.Column.FieldName, e.Value)
                        End If
                    End If

                ElseIf e.Column.FieldName = "bi_checkout_date" Then
                    ' A new departure date is applied only to pets with no recorded check-out. It
                    ' is refused, with an alert, when it falls before that row's arrival date.
                    If dActOut = "00:00" Then
                        If e.Value < viewPets.GetRowCellValue(i, "bi_checkin_date") Then
                            frmXMainMDI.AlertMsg.Show(frmXMainMDI, "LanreLix", "Cannot update row for " & UCase(viewPets.GetRowCellValue(i, "pet_name")))
                        Else
                            viewPets.SetRowCellValue(i, e.Column.FieldName, e.Value)
                        End If
                    End If

                ElseIf e.Column.FieldName = "bi_est_checkin_time" Then
                    ' Estimated times have no range check. They are copied to any pet whose
                    ' matching actual time is still unrecorded.
                    If dActIn = "00:00" Then
                        viewPets.SetRowCellValue(i, e.Column.FieldName, e.Value)
                    End If

                ElseIf e.Column.FieldName = "bi_est_checkout_time" Then
                    If dActOut = "00:00" Then
                        viewPets.SetRowCellValue(i, e.Column.FieldName, e.Value)
                    End If

                Else
                    viewPets.SetRowCellValue(i, e.Column.FieldName, e.Value)
                End If
            End If
        Next
        ' Cleared once copying is done, so the user's next edit is handled again.
        bIgnoreChange = False
    End Sub

End Class
End Namespace
