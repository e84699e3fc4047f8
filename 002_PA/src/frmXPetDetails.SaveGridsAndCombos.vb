' Saves the pet details form's weight, score, medication and document data as child-table rows
' keyed by the pet number, and drives the form's lookup combos, photo picker and inoculation and
' weight grids. Each pr_insert_ routine walks its grid or array and issues one fn_sql_write insert
' per usable row. The medication routine also builds a readable summary and a long-term flag and
' writes them back onto the pet row. In the combos an item valued -99 opens an add dialog, after
' which pr_fill_combo rebuilds the list and pr_set_combo_value selects gParamKey. Checking items
' in lstInoc adds or removes inoculation grid rows, and editing either date keeps that row's
' inoculation and expiry dates its duration in months apart.
Imports DevExpress.XtraEditors.ButtonsPanelControl
Imports DevExpress.XtraTab
Imports DevExpress.XtraEditors

Namespace PA
Partial Public Class frmXPetDetails
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Inserts one tblpetweight row per grid row whose weight is present, numeric and non-zero. For
    ''' example, weights of 2.5, empty and 0 produce a single insert. New rows from
    ''' mnuWeightAdd_Click start at 0, so they are skipped unless the user edits them.
    ''' </summary>
    Private Sub pr_insert_weights(ByVal iPetno As Integer)
        Dim i As Integer
        For i = 0 To viewWeight.RowCount - 1
            ' The Nothing and IsNumeric checks run first so that the late-bound <> 0 comparison
            ' below only ever sees a number.
            If viewWeight.GetRowCellValue(i, "pw_weight") Is Nothing Then Continue For
            If Not IsNumeric(viewWeight.GetRowCellValue(i, "pw_weight")) Then Continue For
            If viewWeight.GetRowCellValue(i, "pw_weight") <> 0 Then
                fn_sql_write("insert into tblpetweight " & _
                             "(pw_pet_no, pw_date, pw_weight, pw_notes ) values (" & _
                             iPetno & ", " & _
                             fn_SQLdate(viewWeight.GetRowCellValue(i, "pw_date")) & " ," & _
                             fn_SQLNum(viewWeight.GetRowCellValue(i, "pw_weight")) & ",'" & _
                             fn_Quotes(viewWeight.GetRowCellValue(i, "pw_notes")) & "')")
            End If
        Next
    End Sub

    ''' <summary>
    ''' Writes one tblpetscore row per entry in aScoreValueKeys, and -1 entries are skipped. The
    ''' loop ends at UBound - 1, so the element at the upper bound is not visited.
    ''' </summary>
    Private Sub pr_insert_scores(ByVal iPetno As Integer)
        Dim i As Integer
        For i = 0 To UBound(aScoreValueKeys) - 1
            If aScoreValueKeys(i) = -1 Then Continue For
            fn_sql_write("insert into tblpetscore " & _
                              "(ps_pet_no, ps_sv_no ) values (" & _
                              iPetno & ", " & _
                              aScoreValueKeys(i) & ")")
        Next
    End Sub

    ''' <summary>
    ''' Inserts one tblpetmedic row per grid row that has notes. It also collects a multi-line text
    ''' summary and a long-term flag, which are written onto tblpet in a single update after the
    ''' loop.
    ''' </summary>
    Private Sub pr_insert_medications(ByVal iPetno As Integer)
        Dim i As Integer
        Dim sStart As String
        Dim sEnd As String
        Dim sMedics As String
        Dim sMedicsTilly As String = ""
        Dim sTotalMedic As String = ""
        Dim sFrequency As String

        'NOTE HERE we write the medication text into the pet's table as it is a lot quicker!
        For i = 0 To viewMedic.RowCount - 1
            ' A row with empty notes is left out of both the table insert and the summary.
            If viewMedic.GetRowCellValue(i, "pm_medic_notes") <> "" Then
                ' When pm_dates is not "Y", the literal SQL null is used for both dates. The
                ' "null" text in sStart then also tells the summary step below to omit the date
                ' range.
                If viewMedic.GetRowCellValue(i, "pm_dates") = "Y" Then
                    sStart = fn_SQLdate(viewMedic.GetRowCellValue(i, "pm_start_date"))
                    sEnd = fn_SQLdate(viewMedic.GetRowCellValue(i, "pm_end_date"))
                Else
                    sStart = "null"
                    sEnd = "null"
                End If
                fn_sql_write("insert into tblpetmedic " & _
                                  "(pm_pet_no, pm_medic_am, pm_medic_noon, pm_medic_pm, " & _
                                  "pm_medic_night, pm_medic_longterm, pm_medic_notes, " & _
                                  "pm_frequency, " & _
                                  "pm_dates, pm_start_date, pm_end_date ) values (" & _
                                  iPetno & "," & _
                                  "'" & fn_Quotes(viewMedic.GetRowCellValue(i, "pm_medic_am")) & "'," & _
                                  "'" & fn_Quotes(viewMedic.GetRowCellValue(i, "pm_medic_noon")) & "'," & _
                                  "'" & fn_Quotes(viewMedic.GetRowCellValue(i, "pm_medic_pm")) & "'," & _
                                  "'" & fn_Quotes(viewMedic.GetRowCellValue(i, "pm_medic_night")) & "'," & _
                                  "'" & fn_Quotes(viewMedic.GetRowCellValue(i, "pm_medic_longterm")) & "'," & _
                                  "'" & fn_Quotes(viewMedic.GetRowCellValue(i, "pm_medic_notes")) & "'," & _
                                  "'" & fn_Quotes(viewMedic.GetRowCellValue(i, "pm_frequency")) & "'," & _
                                  "'" & fn_Quotes(viewMedic.GetRowCellValue(i, "pm_dates")) & "'," & _
                                  sStart & "," & _
                                  sEnd & ")")

                '20 Dec 2022
                sMedics = "["
                If viewMedic.GetRowCellValue(i, "pm_medic_am") = "Y" Then sMedics = "[ AM"
                If viewMedic.GetRowCellValue(i, "pm_medic_noon") = "Y" Then sMedics &= IIf(sMedics = "[", " Noon", " + Noon")
                If viewMedic.GetRowCellValue(i, "pm_medic_pm") = "Y" Then sMedics &= IIf(sMedics = "[", " PM", " + PM")
                If viewMedic.GetRowCellValue(i, "pm_medic_night") = "Y" Then sMedics &= IIf(sMedics = "[", " Night", " + Night")
                sMedics &= " ]"
                ' Entries are joined by newlines. Every included row has non-empty notes, so each
                ' row after the first starts on a new line.
                If sMedicsTilly <> "" Then sMedicsTilly &= vbNewLine
                If sMedics <> "[ ]" Then
                    sMedicsTilly &= sMedics & " : " & viewMedic.GetRowCellValue(i, "pm_medic_notes")
                Else
                    sMedicsTilly &= viewMedic.GetRowCellValue(i, "pm_medic_notes")
                End If

                ' The frequency is appended only when it is not exactly "Every Day". So a weekly
                ' AM wormer reads "[ AM ] : wormer : Weekly", followed by " : between <start> and
                ' <end>" when dates are used.
                sFrequency = viewMedic.GetRowCellValue(i, "pm_frequency")
                If sFrequency <> "Every Day" Then
                    sMedicsTilly &= " : " & sFrequency
                End If

                If sStart <> "null" Then
                    sMedicsTilly &= " : between " & viewMedic.GetRowCellValue(i, "pm_start_date") & " and " & viewMedic.GetRowCellValue(i, "pm_end_date")
                End If


                '20 Dec 2022
                If viewMedic.GetRowCellValue(i, "pm_medic_longterm") = "Y" Then sTotalMedic = "Y"
            End If

        Next


        ' This runs even when the grid has no rows, so the pet's summary text and long-term flag
        ' are then set to empty strings.
        fn_sql_write("update tblpet set pet_medic_notes='" & fn_Quotes(sMedicsTilly) & "', pet_medic_longterm='" & sTotalMedic & "' where pet_no=" & iPetno)

    End Sub

    ''' <summary>
    ''' Inserts one tblpetdocument row per grid row that has a description or a path. Rows where
    ''' both are empty are skipped.
    ''' </summary>
    Private Sub pr_insert_documents(ByVal iPetno As Integer)
        Dim i As Integer
        Dim sFolder As String
        Dim sFilePath As String

        For i = 0 To viewDocs.RowCount - 1
            If viewDocs.GetRowCellValue(i, "pd_desc") = "" And viewDocs.GetRowCellValue(i, "pd_path") = "" Then
                Continue For
            End If
            sFilePath = viewDocs.GetRowCellValue(i, "pd_path")
            sFolder = fn_folder("docs")

            Dim dir = System.IO.Path.GetDirectoryName(sFilePath)
            Dim myFile = System.IO.Path.GetFileName(sFilePath)
            'Change 11/4/17 if file exists in eform dir then set path to this, but file will be copied to docs dir (sFolder) 
            'by eform creator process
            If Not System.IO.File.Exists(sFilePath) Then
                ' This fallback applies only when the stored path does not exist and a file of the
                ' same name is in the docs folder. Otherwise the grid's path is saved unchanged,
                ' even if no file exists there.
                If System.IO.File.Exists(sFolder & "\" & myFile) Then
                    sFilePath = sFolder & "\" & myFile
                End If
            End If

            fn_sql_write("insert into tblpetdocument " & _
                              "(pd_pet_no, pd_desc, pd_path ) values (" & _
                              iPetno & ", '" & _
                              fn_Quotes(viewDocs.GetRowCellValue(i, "pd_desc")) & "','" & _
                              fn_Quotes(sFilePath) & "')")
        Next
    End Sub
    ''' <summary>
    ''' Handles a change of species. The -99 item opens the add-species dialog, and on OK the list
    ''' is refilled and the new key is selected. If the dialog is cancelled, the selection is not
    ''' reset. Any other choice stores iSpecNo and reloads the breeds, both feed combos filtered by
    ''' species, and the inoculation grid.
    ''' </summary>
    Private Sub cmbAnimal_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbAnimal.SelectedIndexChanged
        If cmbAnimal.SelectedIndex < 0 Then Exit Sub

        If CType(cmbAnimal.SelectedItem, comboPair).Value = -99 Then
            If frmXSystemEdit.ShowDialog("Add", "tblspecies") = Windows.Forms.DialogResult.OK Then
                pr_fill_combo(cmbAnimal, "tblspecies", "<add animal>")
                pr_set_combo_value(cmbAnimal, gParamKey, -9)
            End If

        Else
            cmbBreed.Properties.Items.Clear()

            If cmbAnimal.SelectedIndex >= 0 Then
                iSpecNo = CType(cmbAnimal.SelectedItem, comboPair).Value
                pr_load_breed()

                'Load Feed type
                pr_fill_combo(cmbFeedType, "tblfeed", "<add feed>", iSpecNo)
                pr_fill_combo(cmbFeedType2, "tblfeed", "<add feed>", iSpecNo) '26 Aug 2022 
                ' Index 0 is the blank entry that pr_fill_combo inserts for tblfeed, so both feed
                ' combos start with no feed chosen.
                cmbFeedType.SelectedIndex = 0
                cmbFeedType2.SelectedIndex = 0
            End If

            'set innoculation range values to zero and reload
            While viewInoc.RowCount <> 0
                ' Rows are always deleted at index 0 until none remain, because deleting by a
                ' rising index would skip rows as the later ones shift down.
                viewInoc.DeleteRow(0)
            End While
            pr_load_innoculations()

        End If
    End Sub


    ''' <summary>
    ''' The -99 item opens the add-breed dialog, passing the current animal's text. On OK the breeds
    ''' are reloaded and the new key is selected, and on cancel the combo returns to index 0. For a
    ''' real breed, iBreedNo is updated only when the value actually differs.
    ''' </summary>
    Private Sub cmbBreed_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbBreed.SelectedIndexChanged
        '100799 a slightle different version of Animal changed handler
        If cmbBreed.SelectedIndex < 0 Then Exit Sub

        If CType(cmbBreed.SelectedItem, comboPair).Value = -99 Then
            If frmXSystemEdit.ShowDialog("Add", "tblbreed", cmbAnimal.SelectedItem.ToString) = Windows.Forms.DialogResult.OK Then
                pr_load_breed()
                pr_set_combo_value(cmbBreed, gParamKey, -9)
            Else
                cmbBreed.SelectedIndex = 0
            End If

        Else
            If CType(cmbBreed.SelectedItem, comboPair).Value = iBreedNo Then Exit Sub
            iBreedNo = CType(cmbBreed.SelectedItem, comboPair).Value
        End If

    End Sub


    Private Sub cmbColour_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbColour.SelectedIndexChanged
        ' The test is <= 0 because index 0 is the blank entry from pr_fill_combo, so choosing
        ' blank needs no action. If the add dialog is cancelled, the combo returns to that blank
        ' entry.
        If cmbColour.SelectedIndex <= 0 Then Exit Sub

        If CType(cmbColour.SelectedItem, comboPair).Value = -99 Then
            If frmXSystemEdit.ShowDialog("Add", "tblcolour") = Windows.Forms.DialogResult.OK Then
                pr_fill_combo(cmbColour, "tblcolour", "<add colour>")
                pr_set_combo_value(cmbColour, gParamKey, -9)
            Else
                cmbColour.SelectedIndex = 0
            End If
        End If

    End Sub


    Private Sub cmbPins_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbPins.SelectedIndexChanged
        ' Works like the colour combo, but uses the insurer dialog and refills from tblpetinsurer.
        ' Index 0 is blank, and a cancelled add returns to it.
        If cmbPins.SelectedIndex <= 0 Then Exit Sub

        If CType(cmbPins.SelectedItem, comboPair).Value = -99 Then
            If frmXInsurerDetail.ShowDialog("Add") = Windows.Forms.DialogResult.OK Then
                pr_fill_combo(cmbPins, "tblpetinsurer", "<add insurer>")
                pr_set_combo_value(cmbPins, gParamKey, -9)
            Else
                cmbPins.SelectedIndex = 0

            End If
        End If


    End Sub


    Private Sub cmbVet_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbVet.SelectedIndexChanged
        ' Works like the colour combo, but uses the vet dialog and refills from tblvet. Index 0 is
        ' blank, and a cancelled add returns to it.
        If cmbVet.SelectedIndex <= 0 Then Exit Sub

        If CType(cmbVet.SelectedItem, comboPair).Value = -99 Then
            If frmXVetDetail.ShowDialog("Add") = Windows.Forms.DialogResult.OK Then
                pr_fill_combo(cmbVet, "tblvet", "<add vet>")
                pr_set_combo_value(cmbVet, gParamKey, -9)
            Else
                cmbVet.SelectedIndex = 0
            End If
        End If
    End Sub
    ''' <summary>
    ''' Loads the combo through pr_PopulateXCombo, then appends an add item valued -99 (except for
    ''' tblresource) and inserts a blank item valued 0 at the top (except for tblspecies and
    ''' tblbreed). For example, tblcolour with three colours gives blank, the three colours, then
    ''' "&lt;add colour&gt;". That is why the animal handler tests &lt; 0 where the colour handler
    ''' tests &lt;= 0.
    ''' </summary>
    Private Sub pr_fill_combo(ByVal cmb As DevExpress.XtraEditors.ComboBoxEdit, ByVal tbl As String, ByVal txt As String, Optional ByVal par As String = "")
        Call pr_PopulateXCombo(cmb, tbl, par)

        If tbl <> "tblresource" Then
            cmb.Properties.Items.Add(New comboPair(-99, txt))
        End If
        If tbl <> "tblspecies" And tbl <> "tblbreed" Then
            cmb.Properties.Items.Insert(0, New comboPair(0, ""))
        End If

    End Sub
    Private Sub btnImageRemove_Click(sender As System.Object, e As System.EventArgs) Handles btnImageRemove.Click
        txtImage.Text = ""
    End Sub

    ''' <summary>
    ''' Opens the file dialog in the photos folder. If the dialog returns an empty file name, the
    ''' current image is kept. Otherwise the chosen path is stored and pr_set_image is called.
    ''' </summary>
    Private Sub btnImageBrowse_Click(sender As System.Object, e As System.EventArgs) Handles btnImageBrowse.Click
        dlgFind.Title = "Find Pet Photo"
        dlgFind.Filter = "Image files (*.png *.bmp *.gif *.jpg *.jpeg *.wmf)|*.png;*.bmp;*.gif;*.jpg;*.jpeg;*.wmf|All files (*.*)|*.*"

        dlgFind.InitialDirectory = fn_folder("photos")
        dlgFind.ShowDialog()

        If dlgFind.FileName = "" Then Exit Sub
        txtImage.Text = dlgFind.FileName
        pr_set_image()
    End Sub

    ''' <summary>
    ''' Keeps the inoculation grid in step with the checklist. While sInocFlag is "ignore", check
    ''' changes leave the grid alone.
    ''' </summary>
    Private Sub lstInoc_ItemCheck1(sender As Object, e As DevExpress.XtraEditors.Controls.ItemCheckEventArgs) Handles lstInoc.ItemCheck
        If sInocFlag = "ignore" Then
            Exit Sub
        End If
        If lstInoc.Items.Count = 0 Then
            Exit Sub ' Just in case!
        End If

        ' A newly checked item adds a grid row dated today. Its expiry is today plus the duration
        ' in months read from tblinnoculation, so a 12-month inoculation expires a year from
        ' today.
        If e.State = CheckState.Checked Then
            Dim rsinoc As OleDb.OleDbDataReader = fn_select("select inn_no, inn_duration_months, inn_mandatory " & _
                                 "from tblinnoculation where inn_no=" & CStr(CType(lstInoc.Items(e.Index).Value, comboPair).Value))
            rsinoc.Read()

            viewInoc.AddNewRow()
            viewInoc.SetFocusedRowCellValue("pi_inn_no", CType(lstInoc.Items(e.Index).Value, comboPair).Value)
            viewInoc.SetFocusedRowCellValue("inn_desc", lstInoc.Items(e.Index).ToString)
            viewInoc.SetFocusedRowCellValue("inn_mandatory", rsinoc("inn_mandatory"))
            viewInoc.SetFocusedRowCellValue("inn_duration_months", rsinoc("inn_duration_months"))
            viewInoc.SetFocusedRowCellValue("pi_cert_ref", "")
            viewInoc.SetFocusedRowCellValue("pi_innoculation_date", Today())
            viewInoc.SetFocusedRowCellValue("expires", DateAdd(DateInterval.Month, rsinoc("inn_duration_months"), Today()))
            viewInoc.UpdateCurrentRow()
            rsinoc.Close()

        Else
            ' loop thru innoc grid to find row
            For i = 0 To viewInoc.RowCount - 1
                If viewInoc.GetRowCellValue(i, "inn_desc") = lstInoc.SelectedItem.ToString Then
                    viewInoc.DeleteRow(i)
                    Exit For
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' When an inoculation or expiry date is edited, the other date on the same row is recalculated
    ''' from inn_duration_months. If gPrefs(112) is "Y", the handler then offers to apply the same
    ''' change to other rows.
    ''' </summary>
    Private Sub viewInoc_ValidatingEditor(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles viewInoc.ValidatingEditor
        'NOTE for inoculation gridview, if the user changes a date we ask if they want to change other dates
        'which are the same as the initial one. This is arguably not intuitive on the face of it as the question
        'makes no sense if the user are adding new innoculation rows...

        Dim dPrevious As Date = viewInoc.GetFocusedRowCellValue("pi_innoculation_date")

        ' During validation the cell still holds its old value, so dPrevious ends up as the date
        ' being replaced, not e.Value. Edits in any other column return without any changes.
        Select Case viewInoc.FocusedColumn.FieldName
            Case "pi_innoculation_date"
                If e.Value Is Nothing Then
                    e.ErrorText = "Please enter an inoculation date."
                    e.Valid = False
                    Exit Sub
                Else
                    viewInoc.SetFocusedRowCellValue("expires", DateAdd(DateInterval.Month, viewInoc.GetFocusedRowCellValue("inn_duration_months"), e.Value))
                    dPrevious = viewInoc.GetFocusedRowCellValue("pi_innoculation_date")
                End If

            Case "expires"
                If e.Value Is Nothing Then
                    e.ErrorText = "Please enter an expiry date."
                    e.Valid = False
                    Exit Sub
                Else
                    ' Subtracting the months works backwards. For example, an expiry moved to D on
                    ' a 12-month inoculation sets the inoculation date to D minus 12 months.
                    viewInoc.SetFocusedRowCellValue("pi_innoculation_date", DateAdd(DateInterval.Month, -viewInoc.GetFocusedRowCellValue("inn_duration_months"), e.Value))
                    dPrevious = viewInoc.GetFocusedRowCellValue("expires")
                End If
            Case Else
                Exit Sub
        End Select

        ' Propagation to other rows happens only when this preference is "Y".
        If gPrefs(112) <> "Y" Then Exit Sub

        Dim i As Integer
        Dim response As DialogResult = System.Windows.Forms.DialogResult.None

        ' The user is asked once, at the first other row that holds the old date. Answering No
        ' exits without changing any other row, and Yes updates every matching row. Each updated
        ' row's partner date uses that row's own duration, so rows of 12 and 36 months moved to D
        ' expire at D plus 12 and D plus 36 months.
        For i = 0 To viewInoc.RowCount - 1
            If i <> viewInoc.FocusedRowHandle Then
                If viewInoc.FocusedColumn.FieldName = "pi_innoculation_date" Then
                    If viewInoc.GetRowCellValue(i, "pi_innoculation_date") = dPrevious Then
                        If response = DialogResult.None Then
                            response = MsgBox("Do you want to change all inoculation dates with a value " & dPrevious & " to " & e.Value & "?", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2)
                            If response = Windows.Forms.DialogResult.No Then Exit Sub
                        End If
                        viewInoc.SetRowCellValue(i, "pi_innoculation_date", e.Value)
                        viewInoc.SetRowCellValue(i, "expires", DateAdd(DateInterval.Month, viewInoc.GetRowCellValue(i, "inn_duration_months"), e.Value))
                    End If
                Else
                    If viewInoc.GetRowCellValue(i, "expires") = dPrevious Then
                        If response = DialogResult.None Then
                            response = MsgBox("Do you want to change all expiry dates with a value " & dPrevious & " to " & e.Value & "?", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2)
                            If response = Windows.Forms.DialogResult.No Then Exit Sub
                        End If
                        viewInoc.SetRowCellValue(i, "expires", e.Value)
                        viewInoc.SetRowCellValue(i, "pi_innoculation_date", DateAdd(DateInterval.Month, -viewInoc.GetRowCellValue(i, "inn_duration_months"), e.Value))

                    End If
                End If
            End If
        Next


    End Sub

    ''' <summary>
    ''' A new row starts with today's date and a weight of 0, and pr_insert_weights skips it unless
    ''' a weight is entered.
    ''' </summary>
    Private Sub mnuWeightAdd_Click(sender As System.Object, e As System.EventArgs) Handles mnuWeightAdd.ItemClick
        viewWeight.AddNewRow()
        viewWeight.SetFocusedRowCellValue("pw_weight", 0)
        viewWeight.SetFocusedRowCellValue("pw_date", Today())
        viewWeight.SetFocusedRowCellValue("pw_notes", "")
    End Sub


    Private Sub mnuWeightRemove_Click(sender As System.Object, e As System.EventArgs) Handles mnuWeightRemove.ItemClick
        ' Nothing happens unless a row is selected. After the user confirms, the focused row is
        ' deleted.
        If viewWeight.SelectedRowsCount = 0 Then Exit Sub

        If MsgBox("Remove entry for " & viewWeight.GetFocusedRowCellValue("pw_date") & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) <> MsgBoxResult.Yes Then
            Exit Sub
        End If
        viewWeight.DeleteRow(viewWeight.FocusedRowHandle)

    End Sub

End Class
End Namespace
