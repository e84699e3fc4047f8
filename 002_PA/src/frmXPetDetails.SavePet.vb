' Handles the feed and score pickers on the pet details form and saves the pet record. The two
' feed lists can add a new feed through a dialog and then refill each other. Score-list checks
' keep one chosen value per score type in aScoreValueKeys/aScoreValues and rebuild the total.
' btnSave_Click validates the fields and grid rows first, then in one transaction inserts or
' updates tblpet and rewrites the child rows from the grids. It relies on form state shared with
' other parts of the class, chiefly pAction, iPetNo and iCustNo.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository


Imports System.Data.OleDb


Namespace PA
Partial Public Class frmXPetDetails
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' An item whose value is -99 opens the add-feed dialog. On OK both feed lists are rebuilt for
    ''' the current animal and this list is moved to the gParamKey value. On cancel it drops back to
    ''' index 0, which raises this event again before pr_feed_warning runs.
    ''' </summary>
    Private Sub cmbFeedType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFeedType.SelectedIndexChanged
        If cmbFeedType.SelectedIndex < 0 Then Exit Sub

        If CType(cmbFeedType.SelectedItem, comboPair).Value = -99 Then
            If frmXSystemEdit.ShowDialog("Add", "tblfeed") = DialogResult.OK Then
                ' Both lists are refilled so a feed added from one picker also appears in the
                ' other.
                pr_fill_combo(cmbFeedType, "tblfeed", "<add feed>", CType(cmbAnimal.SelectedItem, comboPair).Value)
                pr_fill_combo(cmbFeedType2, "tblfeed", "<add feed>", CType(cmbAnimal.SelectedItem, comboPair).Value)
                Call pr_set_combo_value(cmbFeedType, gParamKey, -9)
            Else
                cmbFeedType.SelectedIndex = 0
            End If
        End If
        pr_feed_warning()
    End Sub

    ''' <summary>
    ''' Same flow as cmbFeedType_SelectedIndexChanged, except that after an add or a cancel the
    ''' selection change applies to the second feed list.
    ''' </summary>
    Private Sub cmbFeedType2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFeedType2.SelectedIndexChanged
        If cmbFeedType2.SelectedIndex < 0 Then Exit Sub

        If CType(cmbFeedType2.SelectedItem, comboPair).Value = -99 Then
            If frmXSystemEdit.ShowDialog("Add", "tblfeed") = DialogResult.OK Then
                pr_fill_combo(cmbFeedType, "tblfeed", "<add feed>", CType(cmbAnimal.SelectedItem, comboPair).Value)
                pr_fill_combo(cmbFeedType2, "tblfeed", "<add feed>", CType(cmbAnimal.SelectedItem, comboPair).Value)
                Call pr_set_combo_value(cmbFeedType2, gParamKey, -9)
            Else
                cmbFeedType2.SelectedIndex = 0
            End If
        End If
        pr_feed_warning()
    End Sub


    ''' <summary>
    ''' Rebuilds the value list for the chosen score type and re-checks the value stored earlier for
    ''' that type. Each list entry wraps a comboPair whose text is "value - description", ordered by
    ''' sv_value.
    ''' </summary>
    Private Sub cmbScoreType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbScoreType.SelectedIndexChanged
        Dim i As Integer

        lstScores.Items.Clear()
        Dim dr As OleDbDataReader = fn_select("select sv_no, sv_desc, sv_value from tblscorevalue where sv_st_no=" & CType(cmbScoreType.SelectedItem, comboPair).Value & " order by sv_value")
        Do While dr.Read
            lstScores.Items.Add(New comboPair(dr.Item("sv_no"), dr.Item("sv_value") & " - " & dr.Item("sv_desc")))
        Loop
        dr.Close()

        ' The first entry is highlighted by default, so an entry is selected even when nothing was
        ' stored for this type.
        If lstScores.Items.Count > 0 Then
            lstScores.SelectedIndex = 0
        End If

        ' aScoreValueKeys is indexed by position in cmbScoreType, so its order must match the
        ' order of that combo's items.
        Dim ii As Integer = cmbScoreType.SelectedIndex
        For i = 0 To lstScores.Items.Count - 1
            If aScoreValueKeys(ii) = CType(CType(lstScores.Items(i), Controls.ListBoxItem).Value, comboPair).Value Then
                ' Checking the item raises lstScores_ItemCheck, which writes the same key back and
                ' recalculates the total.
                lstScores.SetItemChecked(i, 1)
                lstScores.SelectedIndex = i
                Exit For
            End If
        Next

    End Sub

    ''' <summary>
    ''' Makes the list act as single-choice per score type, records the choice in the arrays at the
    ''' cmbScoreType index, and recomputes the total score.
    ''' </summary>
    Private Sub lstScores_ItemCheck(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ItemCheckEventArgs) Handles lstScores.ItemCheck
        If lstScores.Items.Count = 0 Then Exit Sub

        Dim i, iTot As Integer

        If e.State = CheckState.Checked Then
            ' Unchecking the other items raises this event again for any item whose state changes.
            ' Each nested call resets the current type's slot to -1, so the new value must be
            ' stored after this loop runs.
            For i = 0 To lstScores.Items.Count - 1
                If Not i = e.Index Then
                    lstScores.SetItemCheckState(i, 0)
                End If
            Next
        End If

        'recalculate the scrore......
        i = cmbScoreType.SelectedIndex
        If e.State = CheckState.Checked Then
            aScoreValueKeys(i) = CType(CType(lstScores.Items(e.Index), Controls.ListBoxItem).Value, comboPair).Value
            ' Keeps the text up to the first character of " - ". For "3 - Good", InStr gives 2 and
            ' Mid returns "3 ", which later converts to the number 3.
            aScoreValues(i) = Mid(lstScores.Items(e.Index).ToString, 1, InStr(1, lstScores.Items(e.Index).ToString, " - "))
        Else
            ' -1 marks a score type with no value chosen, and the total skips it. A genuine score
            ' of -1 is therefore indistinguishable from no score.
            aScoreValueKeys(i) = -1
            aScoreValues(i) = -1
        End If

        iTot = 0
        Dim bFirstScore As Boolean = True
        ' The loop runs from 0 to UBound-1, so the element at UBound itself is not included.
        For i = 0 To UBound(aScoreValues) - 1
            If aScoreValues(i) <> -1 Then
                ' Preference "A" adds the chosen values; any other setting multiplies them,
                ' starting from the first chosen one. For 2, 3 and 4, that gives 9 or 24. With
                ' nothing chosen the total is 0.
                If gPrefs(eSystemPreferences.Score_type) = "A" Then
                    iTot = iTot + aScoreValues(i)
                Else
                    If bFirstScore Then
                        iTot = aScoreValues(i)
                        bFirstScore = False
                    Else
                        iTot = iTot * aScoreValues(i)
                    End If
                End If
            End If
        Next
        txtTotalScore.Text = iTot

        ' The description is refreshed only after txtTotalScore holds the new total.
        Call pr_set_score_desc()

    End Sub


    ''' <summary>
    ''' Runs every validation first; each failure shows a message, focuses the control or tab, and
    ''' exits before anything is written. It then builds the column values and writes the pet and
    ''' its child rows inside one transaction. Finally it sets DialogResult to OK, which closes the
    ''' form when it is shown modally.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim sDeceased, sFeedAM, sFeedNoon, sFeedPM, sFeedNight, sSex, sDoB, sImage, sPath, sFolder, sFilename As String
        Dim sColour, sGroomer As String
        Dim dt As Date
        Dim dr As OleDbDataReader
        Dim i As Integer
        Dim lWeight As Double


        sColour = ""
        sGroomer = ""

        If txtName.Text = "" Then
            MsgBox("Please enter a pet name.", MsgBoxStyle.Critical)
            txtName.Focus()
            Exit Sub
        End If

        If cmbAnimal.SelectedIndex < 0 Then
            MsgBox("Please select an animal type.", MsgBoxStyle.Critical)
            cmbAnimal.Focus()
            Exit Sub
        End If
        If cmbBreed.SelectedIndex < 0 Then
            MsgBox("Please select a breed.", MsgBoxStyle.Critical)
            cmbBreed.Focus()
            Exit Sub
        End If
        ' Image paths are limited to 255 characters, and the user is sent to the first tab to fix
        ' them.
        If Len(txtImage.Text) > 255 Then
            MsgBox("The image path must be less than 256 characters.", MsgBoxStyle.Critical)
            tab.SelectedTabPageIndex = 0
            txtImage.Focus()
            Exit Sub
        End If

        ' A future birth date is rejected even when chkDoB is unticked and the date will not be
        ' saved.
        If dtpDOB.DateTime > Today Then
            MsgBox("Please enter a valid Date of Birth.", MsgBoxStyle.Critical)
            dtpDOB.Focus()
            Exit Sub
        End If

        'GET PINS AND VET SELECTION...
        If cmbPins.SelectedIndex >= 0 Then
            ' iPinsNo and iVetNo are form-level fields; with no selection they keep whatever value
            ' they already held.
            iPinsNo = CType(cmbPins.SelectedItem, comboPair).Value
        End If
        If cmbVet.SelectedIndex >= 0 Then
            iVetNo = CType(cmbVet.SelectedItem, comboPair).Value
        End If

        If cmbColour.SelectedIndex >= 0 Then
            ' Colour is saved as the displayed text, and the groomer as its description rather
            ' than its key.
            sColour = cmbColour.SelectedItem.ToString
        End If

        If cmbGroomer.SelectedIndex >= 0 Then
            sGroomer = CType(cmbGroomer.SelectedItem, comboPair).Description
        End If

        'check inoculations for future dates...
        For i = 0 To viewInoc.RowCount - 1
            ' Any inoculation row dated after today blocks the save and switches to the second
            ' tab.
            If viewInoc.GetRowCellValue(i, "pi_innoculation_date") > Today Then
                MsgBox("One (or more) inoculation dates are in the future.", MsgBoxStyle.Exclamation)
                tab.SelectedTabPageIndex = 1
                Exit Sub
            End If
        Next i

        'Check that the name hasnt already been taken for that customer...
        If pAction = "Add" Or pAction = "AddOnline" Then
            ' The duplicate-name check lowercases both sides, so it ignores case. It only warns:
            ' No is the default button, and Yes carries on with the save.
            dr = fn_select("select pet_no from tblpet where " & fn_SQLlowercase("pet_name") & " ='" & fn_Quotes(LCase(txtName.Text)) & "' and pet_cust_no=" & iCustNo)
            If dr.Read Then
                dr.Close()
                If MsgBox("This customer already has a pet with this name." & vbNewLine & "Do you still wish to add this record?", vbQuestion + vbYesNo + vbDefaultButton2) = MsgBoxResult.No Then
                    Exit Sub
                End If
            Else
                dr.Close()
            End If
        ElseIf pAction = "Modify" And txtName.Text <> sOrigPetName Then
            ' On modify, the check runs only when the name was changed, and it excludes this pet's
            ' own row.
            dr = fn_select("select pet_no from tblpet where " & fn_SQLlowercase("pet_name") & " ='" & fn_Quotes(LCase(txtName.Text)) & "' and pet_cust_no=" & iCustNo & " and pet_no<>" & iPetNo)
            If dr.Read Then
                dr.Close()
                If MsgBox("This customer already has a pet with this name." & vbNewLine & "Do you still wish to update this record?", vbQuestion + vbYesNo + vbDefaultButton2) = MsgBoxResult.No Then
                    Exit Sub
                End If
            Else
                dr.Close()
            End If
        End If

        'check medications for an end date prior to a start date where a 'specific date' has been selected. 
        'sometimes the grid doesnt seem to realise that the data has been entered into the cell,

        For i = 0 To viewMedic.RowCount - 1
            ' Start/end order is checked only on rows flagged "Y" for specific dates. The first
            ' offending row gets focus in its start-date cell.
            If viewMedic.GetRowCellValue(i, "pm_dates") = "Y" Then
                If viewMedic.GetRowCellValue(i, "pm_start_date") > viewMedic.GetRowCellValue(i, "pm_end_date") Then
                    Call MsgBox("You have ticked the box to set medication dates but the start date is later than the end date.", MsgBoxStyle.Exclamation)
                    tab.SelectedTabPage = tabmedic
                    viewMedic.Focus()
                    viewMedic.FocusedRowHandle = i
                    viewMedic.FocusedColumn = viewMedic.Columns("pm_start_date")
                    Exit Sub
                End If

            End If
        Next

        sDeceased = IIf(chkDeceased.Checked, "Y", "N")
        sFeedAM = IIf(chkFeedAM.Checked, "Y", "N")
        sFeedNoon = IIf(chkFeedNoon.Checked, "Y", "N")
        sFeedPM = IIf(chkFeedPM.Checked, "Y", "N")
        sFeedNight = IIf(chkFeedNight.Checked, "Y", "N")


        If pAction = "Modify" Then
            If sDeceased = "Y" Then
                'BEFORE HIDING ANIMAL - check for future bookings.....
                If sOrigDeceased <> "Y" Then
                    ' Future bookings are checked only when the pet is newly marked deceased. The
                    ' result is a warning and the save continues; the reader is closed either way.
                    Dim sSQL As String = "select bi_bk_no from tblbookingitem where bi_pet_no=" & iPetNo & " and bi_checkin_date >=  " & fn_SQLdate(Today) & " "
                    dr = fn_select(sSQL)
                    If dr.Read Then
                        MsgBox("You are marking this animal as hidden/deceased, but this animal has future bookings !" & vbNewLine & "You may wish to modify the bookings to remove this animal.", MsgBoxStyle.Exclamation)
                    End If
                    dr.Close()
                End If
            End If
        End If

        ' The first letter of the sex choice is stored. CStr of no selection gives "", which
        ' becomes "?".
        sSex = Mid(CStr(cmbSex.SelectedItem), 1, 1)
        If sSex = "" Then sSex = "?"

        ' 1/1/1970 is written when the birth-date box is unticked.
        sDoB = fn_SQLdate(#1/1/1970#)
        If chkDoB.Checked = True Then sDoB = fn_SQLdate(dtpDOB.DateTime)

        'image needs to be relative......
        sImage = txtImage.Text
        ' A bare file name gets the photos folder prepended; a value that already has a directory
        ' is stored unchanged. For example, "rex.jpg" becomes the photos folder plus "\rex.jpg".
        If sImage <> "" Then
            sFolder = fn_folder("photos")
            sPath = IO.Path.GetDirectoryName(sImage)
            sFilename = IO.Path.GetFileName(sImage)
            If sPath = "" Then
                sImage = sFolder & "\" & sFilename
            End If
        End If

        'find most recent weight
        dt = #1/1/1970#
        lWeight = 0
        For i = 0 To viewWeight.RowCount - 1
            If viewWeight.GetRowCellValue(i, "pw_weight") IsNot Nothing Then
                If IsNumeric(viewWeight.GetRowCellValue(i, "pw_weight")) Then
                    If viewWeight.GetRowCellValue(i, "pw_weight") <> 0 Then
                        Dim dDate As Date = CDate(viewWeight.GetRowCellValue(i, "pw_date"))
                        If dDate > dt Then
                            dt = dDate
                            lWeight = viewWeight.GetRowCellValue(i, "pw_weight")
                        End If
                    End If
                End If
            End If
        Next i

        ' These conversions run before the transaction starts, so a non-numeric weight or collar
        ' size throws before anything is written.
        Dim dWeight As Double = CDbl(txtWeight.Text)
        Dim dCollarSize As Double = CDbl(CStr(cmbCollarSize.SelectedItem))

        ' Every write up to pr_commit_transaction belongs to this one transaction, including the
        ' ownership hide and all child-row rewrites.
        Call pr_begin_transaction()

        'change of ownership - mark the current pet as hidden
        If iNewOwnerCustNo <> 0 Then
            ' On a change of owner, the existing row is hidden and pAction switches to "Add". The
            ' pet is then inserted as a new row for the new customer, with copies of all grid
            ' rows. Because pAction stays "Add", the weight-change check after commit is skipped.
            fn_sql_write("update tblpet set pet_deceased='Y' where pet_no=" & iPetNo)
            'NB...to record a change of ownership via this function - entering the new owner's details is all handled elsewhere
            iCustNo = iNewOwnerCustNo
            pAction = "Add"
        End If

        Select Case pAction
            Case "Add", "AddOnline"

                ' Columns and values are matched by position, so any added column needs a value at
                ' the same place. pet_policy_ref and the six medication columns are written as
                ' empty strings, and groom frequency as 0.
                fn_sql_write("insert into tblpet (pet_cust_no, pet_name," & _
                                "pet_spec_no, pet_breed_no, pet_weight," & _
                                "pet_petcolour, pet_dob," & _
                                "pet_warning, pet_sex," & _
                                "pet_vet_no,pet_custom1, pet_custom2, pet_custom3, pet_custom4, pet_custom5, pet_custom6, pet_custom7, pet_custom8, pet_custom9, " & _
                                "pet_notes, pet_pins_no, pet_policy_ref," & _
                                "pet_inventory, pet_isolate," & _
                                "pet_neutered, pet_deceased, pet_microchip," & _
                                "pet_feedtype, pet_feedtype2, pet_feed_notes, pet_feed_am, pet_feed_noon, pet_feed_pm, pet_feed_night," & _
                                "pet_medic_longterm, pet_medic_notes, pet_medic_am, pet_medic_noon, pet_medic_pm, pet_medic_night, " & _
                                "pet_groom_notes, pet_groomer, pet_image_file, pet_groom_frequency, pet_collar_size, pet_score, pet_score_desc " & _
                            ") " & _
                            "values (" & _
                            iCustNo & ",'" & fn_Quotes(txtName.Text) & "'," & iSpecNo & "," & iBreedNo & "," & fn_SQLNum(dWeight) & ",'" & fn_Quotes(sColour) & "', " & _
                                sDoB & " ,'" & fn_Quotes(txtWarning.Text) & "','" & _
                                fn_Quotes(sSex) & "'," & _
                                iVetNo & ",'" & _
                                fn_Quotes(txtCustom1.Text) & "','" & _
                                fn_Quotes(txtCustom2.Text) & "','" & _
                                fn_Quotes(txtCustom3.Text) & "','" & _
                                fn_Quotes(txtCustom4.Text) & "','" & _
                                fn_Quotes(txtCustom5.Text) & "','" & _
                                fn_Quotes(txtCustom6.Text) & "','" & _
                                fn_Quotes(txtCustom7.Text) & "','" & _
                                fn_Quotes(txtCustom8.Text) & "','" & _
                                fn_Quotes(txtCustom9.Text) & "','" & _
                                fn_Quotes(txtNotes.Text) & "'," & _
                            iPinsNo & ",''," & _
                            "'" & fn_Quotes(memoInventory.Text) & "','" & Mid(CStr(cmbIsolate.SelectedItem), 1, 1) & "'," & _
                                "'" & fn_Quotes(Mid(CStr(cmbSpeyed.SelectedItem), 1, 1)) & "','" & sDeceased & "','" & fn_Quotes(txtMicrochip.Text) & "'," & _
                                "'" & fn_Quotes(cmbFeedType.Text) & "','" & fn_Quotes(cmbFeedType2.Text) & "','" & fn_Quotes(Trim(txtFeedNotes.Text)) & "','" & sFeedAM & "','" & sFeedNoon & "','" & sFeedPM & "','" & sFeedNight & "'," & _
                             "'','','','','',''," & _
                             "'" & fn_Quotes(Trim(txtGroomNotes.Text)) & "','" & fn_Quotes(Trim(sGroomer)) & "','" & _
                                fn_Quotes(Trim(sImage)) & "',0," & fn_SQLNum(dCollarSize) & "," & fn_SQLNum(CDbl(txtTotalScore.Text)) & ",'" & fn_Quotes(txtScoreText.Text) & "'" & _
                                 ")")

                ' The new key must be read straight after the insert and before the child inserts
                ' that reference it. gParamKey passes it out to the caller.
                iPetNo = fn_GetIdentity()
                gParamKey = iPetNo

                Call pr_insert_innoculations(iPetNo)
                Call pr_insert_medications(iPetNo)
                Call pr_insert_documents(iPetNo)
                Call pr_insert_weights(iPetNo)
                Call pr_insert_scores(iPetNo)

            Case "Modify"
                ' Updates the same fields as the insert, except that pet_policy_ref and the
                ' medication columns are left as they are.
                fn_sql_write("update tblpet set pet_name='" & fn_Quotes(txtName.Text) & "',pet_spec_no=" & iSpecNo & ",pet_breed_no=" & iBreedNo & ",pet_weight=" & fn_SQLNum(dWeight) & _
                        ",pet_petcolour='" & fn_Quotes(sColour) & "',pet_dob= " & sDoB & " ,pet_warning='" & fn_Quotes(txtWarning.Text) & _
                        "',pet_sex='" & fn_Quotes(sSex) & "',pet_vet_no=" & iVetNo & ",pet_pins_no=" & iPinsNo & _
                        ",pet_custom1='" & fn_Quotes(txtCustom1.Text) & _
                        "',pet_custom2='" & fn_Quotes(txtCustom2.Text) & _
                        "',pet_custom3='" & fn_Quotes(txtCustom3.Text) & _
                        "',pet_custom4='" & fn_Quotes(txtCustom4.Text) & _
                        "',pet_custom5='" & fn_Quotes(txtCustom5.Text) & _
                        "',pet_custom6='" & fn_Quotes(txtCustom6.Text) & _
                        "',pet_custom7='" & fn_Quotes(txtCustom7.Text) & _
                        "',pet_custom8='" & fn_Quotes(txtCustom8.Text) & _
                        "',pet_custom9='" & fn_Quotes(txtCustom9.Text) & _
                        "',pet_isolate='" & Mid(CStr(cmbIsolate.SelectedItem), 1, 1) & "',pet_inventory='" & fn_Quotes(memoInventory.Text) & _
                        "',pet_deceased='" & sDeceased & "',pet_microchip='" & fn_Quotes(txtMicrochip.Text) & _
                        "',pet_neutered='" & fn_Quotes(Mid(CStr(cmbSpeyed.SelectedItem), 1, 1)) & _
                        "',pet_notes='" & fn_Quotes(txtNotes.Text) & _
                        "',pet_feedtype='" & fn_Quotes(cmbFeedType.Text) & "',pet_feedtype2='" & fn_Quotes(cmbFeedType2.Text) & _
                        "',pet_feed_notes='" & fn_Quotes(Trim(txtFeedNotes.Text)) & _
                        "',pet_feed_am='" & sFeedAM & "',pet_feed_noon='" & sFeedNoon & "',pet_feed_pm='" & sFeedPM & "',pet_feed_night='" & sFeedNight & _
                         "',pet_score=" & fn_SQLNum(CDbl(txtTotalScore.Text)) & ",pet_score_desc='" & fn_Quotes(txtScoreText.Text) & _
                         "',pet_groom_notes='" & fn_Quotes(Trim(txtGroomNotes.Text)) & "',pet_groomer='" & fn_Quotes(Trim(sGroomer)) & "',pet_groom_frequency=0,pet_collar_size=" & _
                         fn_SQLNum(dCollarSize) & ",pet_image_file='" & fn_Quotes(Trim(sImage)) & "' where pet_no=" & iPetNo)

                ' A change of isolation setting is copied to the pet's rows in tblrunoccupancy.
                If sOrigIsolate <> cmbIsolate.SelectedItem Then
                    fn_sql_write("update tblrunoccupancy set ro_isolated='" & Mid(CStr(cmbIsolate.SelectedItem), 1, 1) & "' where ro_pet_no=" & iPetNo)
                End If

                'delete and insert the multi rows.....
                fn_sql_write("delete from tblpetinnoculation where pi_pet_no=" & iPetNo)
                ' Each child table is rewritten whole: all of the pet's rows are deleted, then one
                ' row is inserted per grid row. Edits, additions and removals in a grid are all
                ' saved this way.
                Call pr_insert_innoculations(iPetNo)

                fn_sql_write("delete from tblpetmedic where pm_pet_no=" & iPetNo)
                Call pr_insert_medications(iPetNo)

                fn_sql_write("delete from tblpetdocument where pd_pet_no=" & iPetNo)
                Call pr_insert_documents(iPetNo)

                fn_sql_write("delete from tblpetweight where pw_pet_no=" & iPetNo)
                Call pr_insert_weights(iPetNo)

                fn_sql_write("delete from tblpetscore where ps_pet_no=" & iPetNo)
                Call pr_insert_scores(iPetNo)

        End Select

        Call pr_commit_transaction()

        ' Runs only after the commit, so it records the customer of a saved pet. After an
        ' ownership change, that is the new owner.
        Call pr_set_last_customer(iCustNo)

        'if change of weight - see if we need the 'weigh pet' service
        If pAction = "Modify" Then
            If CDbl(txtWeight.Text) <> lOrigWeight Then
                dr = fn_select("select * from tblservice where srv_bill_type='W'")
                If dr.Read Then
                    dr.Close()
                Else
                    dr.Close()
                End If
            End If
        End If

        ' Setting DialogResult is the last step and is reached only when the save completed.
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    ''' <summary>
    ''' Inserts one tblpetinnoculation row per grid row for the given pet. btnSave_Click calls it
    ''' inside its transaction, after any old rows have been deleted. pi_inn_no is written as an
    ''' unquoted number, the date goes through fn_SQLdate, and the certificate reference is quoted.
    ''' </summary>
    Private Sub pr_insert_innoculations(ByVal iPetno As Integer)
        Dim i As Integer

        For i = 0 To viewInoc.RowCount - 1
            fn_sql_write("insert into tblpetinnoculation (pi_pet_no, pi_inn_no, pi_innoculation_date, pi_cert_ref) values (" & iPetno & "," & _
            viewInoc.GetRowCellValue(i, "pi_inn_no") & ", " & _
            fn_SQLdate(viewInoc.GetRowCellValue(i, "pi_innoculation_date")) & " ,'" & _
            fn_Quotes(viewInoc.GetRowCellValue(i, "pi_cert_ref")) & "'" & ")")
        Next i

    End Sub

End Class
End Namespace
