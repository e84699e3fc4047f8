' Fills the pet details form from the database and keeps its linked editors in step while the user
' edits. pr_load_data reads one tblpet row into the editors, closes the reader, then fills the
' species-dependent breed list and the inoculation, medication, document, score, weight and
' booking-history tabs, in an order where each step relies on the one before. The shared flags
' bDOBIgnore and sInocFlag stop change handlers from reacting to values the code sets itself.
' Photo handling loads image files, turns them upright from a stored orientation value and offers
' to repoint a missing path to a file of the same name in the photos folder.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports System.ComponentModel

Namespace PA
Partial Public Class frmXPetDetails
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub pr_load_innoculations()
        ' Rows with inn_spec_no of -1 are listed for every species, so iSpecNo must already hold
        ' the pet's species. The list is cleared first so that loading again does not add
        ' duplicates.
        Dim reader As OleDb.OleDbDataReader = fn_select("select inn_no, inn_desc, inn_duration_months, inn_mandatory from tblinnoculation where (inn_spec_no = -1 or inn_spec_no = " & iSpecNo & ") order by inn_desc")
        lstInoc.Items.Clear()
        Do While reader.Read
            lstInoc.Items.Add(New comboPair(reader.Item("inn_no"), CStr(reader.Item("inn_desc"))))
        Loop
        reader.Close()
    End Sub
    Private Sub pr_load_pet_innoculations()

        Dim sInocSQL As String
        Dim iInoc As Integer
        Dim iRow As Integer

        ' The inoculation date is selected a second time as "expires" only to give the grid a date
        ' column that the loop below overwrites row by row.
        sInocSQL = "select pi_inn_no, pi_innoculation_date, pi_innoculation_date as expires, pi_cert_ref, inn_desc, inn_duration_months, inn_mandatory" & _
                   " from tblpetinnoculation, tblinnoculation where pi_inn_no=inn_no and pi_pet_no=" & iPetNo

        gcInoc.DataSource = fn_select_da(sInocSQL)

        ' lstInoc must already be filled by pr_load_innoculations, because each of the pet's
        ' inoculations is matched to a list item by description text, not by inn_no. When two
        ' items share a description, only the first one is checked.
        For iRow = 0 To viewInoc.RowCount - 1
            For iInoc = 0 To lstInoc.Items.Count - 1
                If viewInoc.GetRowCellValue(iRow, "inn_desc") = CType(lstInoc.Items.Item(iInoc).Value, comboPair).Description Then
                    sInocFlag = "ignore" ' btw, this gets reset when finished... yeah i know...
                    lstInoc.SetItemChecked(iInoc, True)
                    Exit For
                End If
            Next
            ' DateAdd keeps the day of the month where it can and moves a day that does not exist
            ' to the month's last day, so the 31st plus one month gives the last day of a 30-day
            ' month.
            viewInoc.SetRowCellValue(iRow, "expires", DateAdd(DateInterval.Month, viewInoc.GetRowCellValue(iRow, "inn_duration_months"), viewInoc.GetRowCellValue(iRow, "pi_innoculation_date")))
        Next
        sInocFlag = ""

    End Sub
    Private Sub pr_set_score_desc()
        'populate the score explanation

        txtScoreText.Text = ""
        ' Val reads leading digits and a "." decimal point, and the invariant culture writes the
        ' number back with a "." so the SQL literal does not depend on regional settings. For
        ' example "12.5" becomes 12.5, and "12,5" becomes 12. BETWEEN includes both ends; if no
        ' band matches, the text stays empty.
        Dim reader3 As OleDb.OleDbDataReader = fn_select("select sr_desc from tblscoreresult where " & Val(txtTotalScore.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & " between sr_min and sr_max")
        If reader3.Read Then
            txtScoreText.Text = reader3.Item("sr_desc")
        End If
        reader3.Close()
    End Sub
    Private Sub pr_load_data()
        ' load pet data
        Dim iLoop As Integer
        Dim sColour As String
        Dim reader As OleDb.OleDbDataReader
        ' Expects exactly one row for iPetNo. Every field below is read from that single row.
        reader = fn_select("select * from tblpet where pet_no = " & iPetNo)
        reader.Read()

        ' BASICS
        lblPetNo.Text = reader.Item("pet_no")
        txtName.Text = reader.Item("pet_name")
        ' The loaded name, deceased flag and isolate value are kept in the sOrig fields so they
        ' can be compared with what the user ends up with.
        sOrigPetName = txtName.Text

        iSpecNo = reader.Item("pet_spec_no")
        iBreedNo = reader.Item("pet_breed_no")

        Dim oFeedNotes As Object
        Dim oFeedtype As Object
        Dim oFeedtype2 As Object
        Dim sGroomer As String

        ' A date of birth equal to 1970-01-01 is treated as "no date of birth". Here the date
        ' editor's change handler is not blocked, so it recomputes the age boxes from today's date
        ' through pr_pet_age.
        If reader.Item("pet_dob") = #1/1/1970# Then
            chkDoB.Checked = False
            dtpDOB.DateTime = Today
        Else
            bDOBIgnore = True ' very important - else the age will overwrite the DOB. (Times when age == 0)
            chkDoB.Checked = True
            dtpDOB.DateTime = reader.Item("pet_dob")
            Dim iAge As Integer
            Dim iMonths As Integer
            pr_pet_age(dtpDOB.EditValue, iAge, iMonths)
            txtAge.Text = iAge
            txtMonths.Text = iMonths
            bDOBIgnore = False
        End If

        txtWarning.Text = reader.Item("pet_warning")

        Me.memoInventory.Text = reader.Item("pet_inventory")
        txtNotes.Text = reader.Item("pet_notes")
        Me.txtGroomNotes.Text = reader.Item("pet_groom_notes")

        ' "n3" uses the current culture, giving three decimals and group separators, for example
        ' 1234.5 shows as 1,234.500. lOrigWeight keeps the unformatted stored value.
        txtWeight.Text = String.Format("{0:n3}", reader.Item("pet_weight"))
        txtMicrochip.Text = reader.Item("pet_microchip")
        lOrigWeight = reader.Item("pet_weight")
        txtTotalScore.Text = reader.Item("pet_score")

        ' IMAGE
        txtImage.Text = reader.Item("pet_image_file")
        ' The image path is made read-only, so it can change only through the code paths in this
        ' form.
        txtImage.Properties.ReadOnly = True

        If txtImage.Text <> "" Then
            Dim sFolderPath As String = fn_folder("photos")
            Dim sFilePath As String = System.IO.Path.GetDirectoryName(txtImage.Text)
            Dim sFileName As String = System.IO.Path.GetFileName(txtImage.Text)

            If LCase(sFilePath) = LCase(sFolderPath) Then
            Else
            End If
            pr_set_image()
        End If
        'COLOUR

        sColour = Trim(LCase(reader.Item("pet_petcolour")))
        ' The stored colour and the items are compared after trimming and lower-casing, so a match
        ' ignores case and surrounding spaces.
        For iLoop = 0 To cmbColour.Properties.Items.Count - 1
            If LCase(Trim(cmbColour.Properties.Items.Item(iLoop).ToString)) = sColour Then
                cmbColour.SelectedIndex = iLoop
                Exit For
            End If
        Next
        ' A colour that is not in the list is added at index 1 with id -88 and selected. This only
        ' happens when the list has at least two items; with zero or one item the colour stays
        ' unselected.
        If cmbColour.SelectedIndex = -1 And sColour <> "" And cmbColour.Properties.Items.Count > 1 Then
            cmbColour.Properties.Items.Insert(1, New comboPair(-88, sColour))
            cmbColour.SelectedIndex = 1
        End If

        For iLoop = 0 To cmbCollarSize.Properties.Items.Count - 1
            ' The collar size item is compared directly with the database value. If nothing
            ' matches, the current selection is left as it is.
            If cmbCollarSize.Properties.Items.Item(iLoop) = reader.Item("pet_collar_size") Then
                cmbCollarSize.SelectedIndex = iLoop
                Exit For
            End If
        Next

        ' CUSTOM

        pr_load_custom_data(241, reader.Item("pet_custom1"), txtCustom1, chkCustom1, dtpCustom1, 242, 259)
        pr_load_custom_data(243, reader.Item("pet_custom2"), txtCustom2, chkCustom2, dtpCustom2, 244, 260)
        pr_load_custom_data(245, reader.Item("pet_custom3"), txtCustom3, chkCustom3, dtpCustom3, 246, 261)
        pr_load_custom_data(247, reader.Item("pet_custom4"), txtCustom4, chkCustom4, dtpCustom4, 248, 262)
        pr_load_custom_data(249, reader.Item("pet_custom5"), txtCustom5, chkCustom5, dtpCustom5, 250, 263)
        pr_load_custom_data(251, reader.Item("pet_custom6"), txtCustom6, chkCustom6, dtpCustom6, 252, 264)
        pr_load_custom_data(253, reader.Item("pet_custom7"), txtCustom7, chkCustom7, dtpCustom7, 254, 265)
        pr_load_custom_data(255, reader.Item("pet_custom8"), txtCustom8, chkCustom8, dtpCustom8, 256, 266)
        pr_load_custom_data(257, reader.Item("pet_custom9"), txtCustom9, chkCustom9, dtpCustom9, 258, 267)

        ' check for deceased
        sOrigDeceased = reader.Item("pet_deceased")
        ' Only "Y" counts as deceased. Any other value, including blank, leaves the box unchecked.
        chkDeceased.Checked = IIf(reader.Item("pet_deceased") = "Y", True, False)


        ' Sex and neutered codes other than the expected letters select an empty item. Isolate
        ' falls back to "No" for any value other than "Y".
        cmbSex.SelectedItem = IIf(reader.Item("pet_sex") = "M", "Male", IIf(reader.Item("pet_sex") = "F", "Female", ""))
        cmbSpeyed.SelectedItem = IIf(reader.Item("pet_neutered") = "Y", "Yes", IIf(reader.Item("pet_neutered") = "N", "No", ""))
        cmbIsolate.SelectedItem = IIf(reader.Item("pet_isolate") = "Y", "Yes", "No")

        sOrigIsolate = cmbIsolate.SelectedItem

        pr_set_combo_value(cmbVet, reader.Item("pet_vet_no"), -9)
        pr_set_combo_value(cmbPins, reader.Item("pet_pins_no"), -9)


        ' The feed notes and feed types are copied into locals so they can still be applied after
        ' the reader is closed, once the species and breed combos are set.
        oFeedNotes = reader.Item("pet_feed_notes")
        oFeedtype = reader.Item("pet_feedtype")
        oFeedtype2 = reader.Item("pet_feedtype2")

        ' Each of these assignments can raise CheckedChanged and run pr_feed_warning before the
        ' feed types are set. The final call after the feed types are chosen gives the correct
        ' caption.
        chkFeedAM.Checked = IIf(reader.Item("pet_feed_am") = "Y", True, False)
        chkFeedNoon.Checked = IIf(reader.Item("pet_feed_noon") = "Y", True, False)
        chkFeedPM.Checked = IIf(reader.Item("pet_feed_pm") = "Y", True, False)
        chkFeedNight.Checked = IIf(reader.Item("pet_feed_night") = "Y", True, False)
        sGroomer = reader.Item("pet_groomer")
        For iLoop = 0 To cmbGroomer.Properties.Items.Count - 1
            ' The groomer is matched by exact description. If no item matches, the selection is
            ' left unchanged.
            If CType(cmbGroomer.Properties.Items.Item(iLoop), comboPair).Description = sGroomer Then
                cmbGroomer.SelectedIndex = iLoop
                Exit For
            End If
        Next

        reader.Close()

        ' SPECIES
        pr_set_combo_value(cmbAnimal, iSpecNo, -9)
        ' BREEDS
        pr_load_breed()
        ' Breeds are filtered by species, so the breed list has to be refilled for iSpecNo before
        ' the stored breed can be selected in it.
        pr_set_combo_value(cmbBreed, iBreedNo, -9)


        If Not IsDBNull(oFeedNotes) Then
            txtFeedNotes.Text = oFeedNotes
        End If

        If Not IsDBNull(oFeedtype) Then
            For iLoop = 0 To cmbFeedType.Properties.Items.Count - 1
                If CType(cmbFeedType.Properties.Items.Item(iLoop), comboPair).Description = oFeedtype Then
                    cmbFeedType.SelectedIndex = iLoop
                    Exit For
                End If
            Next
            ' The loop leaves iLoop equal to the item count only when no item matched; an Exit For
            ' leaves it lower. For example, with 3 items and no match iLoop is 3, and with an
            ' empty list iLoop is 0. In both cases the stored text is added at index 0 with id -66
            ' and selected.
            If iLoop = cmbFeedType.Properties.Items.Count Then
                cmbFeedType.Properties.Items.Insert(0, New comboPair(-66, oFeedtype))
                cmbFeedType.SelectedIndex = 0
            End If
        End If

        If Not IsDBNull(oFeedtype2) Then
            For iLoop = 0 To cmbFeedType2.Properties.Items.Count - 1
                If CType(cmbFeedType2.Properties.Items.Item(iLoop), comboPair).Description = oFeedtype2 Then
                    cmbFeedType2.SelectedIndex = iLoop
                    Exit For
                End If
            Next

            If iLoop = cmbFeedType2.Properties.Items.Count Then
                cmbFeedType2.Properties.Items.Insert(0, New comboPair(-66, oFeedtype2))
                cmbFeedType2.SelectedIndex = 0
            End If
        End If
        pr_feed_warning()


        ' The inoculation list has to be filled before the pet's inoculations are matched against
        ' it. The score text reads txtTotalScore, which was set above.
        pr_load_innoculations()
        pr_load_pet_innoculations()
        pr_load_medications()
        pr_load_documents()
        pr_set_score_desc()
        pr_load_weights()
        pr_load_history()

    End Sub

    Private Sub pr_load_breed()
        ' Only breeds of the current species are listed, so this must run again whenever iSpecNo
        ' changes.
        pr_fill_combo(cmbBreed, "tblbreed", "<add_breed>", "where breed_spec_no=" & iSpecNo)
    End Sub

    ' MED TAB
    Private Sub pr_load_medications()
        ' Medications are shown in pm_no order, which follows the row numbers.
        Dim sMedsSQL As String = "select * from tblpetmedic where pm_pet_no = " & iPetNo & " order by pm_no"

        Dim dt As DataTable = fn_select_da(sMedsSQL)
        gcMedic.DataSource = dt

    End Sub

    ' DOCS TAB
    Private Sub pr_load_documents()
        Dim sDocSQL As String = "select * from tblpetdocument where pd_pet_no = " & iPetNo

        ' Documents are loaded in the order the database returns them, since no sort is given.
        gcDocs.DataSource = fn_select_da(sDocSQL)
    End Sub

    Private Sub viewDocs_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles viewDocs.CustomDrawCell
        ' Only paths stored directly in the docs folder are shortened to their file name, compared
        ' without regard to case. Paths elsewhere show in full, as stored.
        If e.Column.FieldName = "pd_path" Then
            If e.CellValue <> "" Then

                Dim sFolderPath As String = fn_folder("docs")
                Dim sFilePath As String = System.IO.Path.GetDirectoryName(e.CellValue)
                Dim sFileName As String = System.IO.Path.GetFileName(e.CellValue)

                If LCase(sFilePath) = LCase(sFolderPath) Then
                    e.DisplayText = sFileName
                Else
                End If
            End If
        End If
    End Sub

    ' WEIGHTS TAB
    Private Sub pr_load_weights()
        Dim sWeightsSQL As String

        ' Weight readings are sorted oldest first.
        sWeightsSQL = "select pw_date, pw_weight, pw_notes " & _
                      "from tblpetweight where pw_pet_no = " & iPetNo & " order by pw_date"

        gcWeight.DataSource = fn_select_da(sWeightsSQL)

    End Sub

    ' HISTORY TAB
    Private Sub pr_load_history()
        ' Each booking item is joined to its booking so status and amounts show beside the
        ' check-in and check-out times, newest check-in first.
        Dim sHistorySQL As String = _
            "select bi_pet_no, bi_bk_no, bi_checkin_date, bi_checkin_time, bk_status, bi_checkout_date, bi_checkout_time, bk_gross_amt, bk_amt_outstanding " & _
            "from tblbookingitem, tblbooking where bi_pet_no = " & iPetNo & " and bi_bk_no = bk_no order by bi_checkin_date desc"

        gcHistory.DataSource = fn_select_da(sHistorySQL)
    End Sub

#Region "Details"
    ''' <summary>
    ''' bDOBIgnore stops dtpDOB_EditValueChanged from turning the new date back into an age. It also
    ''' makes this handler ignore the age changes that the date handler itself writes.
    ''' </summary>
    Private Sub txtAge_EditValueChanged(sender As Object, e As EventArgs) Handles txtAge.EditValueChanged
        If bDOBIgnore Then Exit Sub
        bDOBIgnore = True
        ' The date of birth is worked out backwards from today: years first, then months. For an
        ' age of 3 and 4 months, the date is today minus 3 years and then minus 4 more months.
        dtpDOB.DateTime = DateAdd(DateInterval.Month, -txtMonths.Value, DateAdd(DateInterval.Year, -txtAge.Value, Today))
        bDOBIgnore = False
    End Sub

    Private Sub txtMonths_EditValueChanged(sender As Object, e As EventArgs) Handles txtMonths.EditValueChanged
        ' A change to the months box uses the same calculation as a change to the years box.
        txtAge_EditValueChanged(sender, e)
    End Sub

    Private Sub dtpDOB_KeyUp(sender As Object, e As KeyEventArgs) Handles dtpDOB.KeyUp

    End Sub

    Private Sub dtpDOB_EditValueChanged(sender As Object, e As EventArgs) Handles dtpDOB.EditValueChanged
        If bDOBIgnore Then Exit Sub
        bDOBIgnore = True
        Dim iAge As Integer
        Dim iMonths As Integer

        ' pr_pet_age returns years and months through its ByRef arguments. Writing them to the age
        ' boxes would fire their handlers, but the flag set above makes those handlers exit.
        pr_pet_age(dtpDOB.EditValue, iAge, iMonths)
        txtAge.Text = iAge
        txtMonths.Text = iMonths
        bDOBIgnore = False
    End Sub


    Private Sub txtWeight_Validating(sender As Object, e As CancelEventArgs) Handles txtWeight.Validating
        ' does not allow for lbls or kgs
        If Trim(txtWeight.Text) = "" Then
            txtWeight.Text = "0"
        ElseIf Not IsNumeric(txtWeight.Text) Then
            txtWeight.Text = "0"
        Else
            ' CInt rounds to the nearest whole number, so 10000.4 becomes 10000 and is capped to
            ' 9999. A value of 9999.4 rounds down and passes through unchanged.
            If CInt(txtWeight.Text) > 9999 Then
                txtWeight.Text = "9999"
            End If
        End If
        ' Every path ends here, so an empty or non-numeric entry shows as 0.000 and a valid one is
        ' shown with three decimals in the current culture.
        txtWeight.Text = String.Format("{0:n3}", CDbl(txtWeight.Text))

    End Sub
    Public Function TestRotate(ByVal sImageFilePath As String) As Image
        Dim rotateFlipOrientation As RotateFlipType = RotateFlipType.RotateNoneFlipNone

        'orient correctly - for phones that rotate in camera
        Dim photo As Bitmap = Image.FromFile(sImageFilePath.Replace("\", "/"))

        ' The property item with Id 274 holds a 16-bit orientation value in its first two bytes.
        ' Values 1, 3, 6 and 8 map to no turn, 180, 90 and 270 degrees. Any other value, or no
        ' such item, leaves the image as loaded.
        For Each item In photo.PropertyItems
            If item.Id = 274 Then
                Select Case System.BitConverter.ToInt16(item.Value, 0)
                    Case 1
                        rotateFlipOrientation = RotateFlipType.RotateNoneFlipNone
                    Case 3
                        rotateFlipOrientation = RotateFlipType.Rotate180FlipNone
                    Case 6
                        rotateFlipOrientation = RotateFlipType.Rotate90FlipNone
                    Case 8
                        rotateFlipOrientation = RotateFlipType.Rotate270FlipNone
                End Select
            End If
        Next

        ' RotateFlip changes the loaded bitmap in place, and that same object is returned.
        If rotateFlipOrientation <> RotateFlipType.RotateNoneFlipNone Then
            photo.RotateFlip(rotateFlipOrientation)

        End If
        Return photo
    End Function
    Private Sub pr_replace_photo(ByVal newImage As Image)
        ' Disposing the old picture frees its memory and, for images from Image.FromFile, the lock
        ' on its file. The identity check stops the code from disposing the image it has just
        ' assigned.
        Dim oldImage As Image = pbPhoto.Image
        pbPhoto.Image = newImage
        If oldImage IsNot Nothing AndAlso oldImage IsNot newImage Then oldImage.Dispose()
    End Sub
    Private Sub pr_set_image()

        Try
            If txtImage.Text = "" Then
                pr_replace_photo(Nothing) ' don't show an image eg. in the list on left
            Else

                Dim sFilePath As String = txtImage.Text
                Dim sFolderPath As String = fn_folder("photos")
                Dim sFilesDir As String = System.IO.Path.GetDirectoryName(sFilePath)
                Dim sFileName As String = System.IO.Path.GetFileName(sFilePath)

                ' When the stored path is missing, the photos folder is searched for a file with
                ' the same name. An empty result means nothing was found. If the user declines the
                ' alternative, both the path and the current picture stay as they were.
                If Not System.IO.File.Exists(sFilePath) Then
                    Dim sFound As String = fn_find_file(sFolderPath, sFileName)
                    If sFound = "" Then
                        MsgBox("Cound not find image file.", MsgBoxStyle.Information)
                    Else
                        If MsgBox("Cound not find image file:" & _
                                  vbNewLine & sFilePath & "" & _
                                  vbNewLine & vbNewLine & "But found possible alternative:" & _
                                  vbNewLine & sFound & vbNewLine & vbNewLine & "OK to set the image path to the alternative ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) _
                                        = MsgBoxResult.Yes Then
                            txtImage.Text = sFound
                            pr_replace_photo(TestRotate(sFound))
                        End If

                    End If
                Else
                    pr_replace_photo(TestRotate(sFilePath))
                End If


            End If
        Catch ex As Exception
            ' Any failure in loading, such as an unreadable image format thrown by Image.FromFile,
            ' ends up here, and the previous picture stays on screen.
            MsgBox("Error loading image, please check that the file type is correct.")
        End Try
    End Sub
    Private Sub btnImage_Click(sender As Object, e As EventArgs) Handles btnImage.Click
        Dim sFilePath As String = txtImage.Text
        If sFilePath = "" Then
            Exit Sub
        End If

        Dim sFolderPath As String = fn_folder("photos")
        Dim sFileDir As String = System.IO.Path.GetDirectoryName(sFilePath)
        Dim sFileName As String = System.IO.Path.GetFileName(sFilePath)

        ' A bare file name has an empty directory part, so it always takes the search branch, even
        ' if a file by that name exists in the working folder.
        If sFileDir <> "" And System.IO.File.Exists(sFilePath) Then
            Process.Start(sFilePath)
        Else
            ' The alternative file is opened before the user is asked whether to store its path.
            ' An empty search result fails File.Exists and leads to the "Cannot find file"
            ' message.
            Dim some As Object = fn_find_file(sFolderPath, sFileName)
            If System.IO.File.Exists(some) Then


                Process.Start(some)

                If MsgBox("Could not find picture but found an alternative." & vbNewLine & vbNewLine & "Would you like to set the image path to be:" & vbNewLine & some, MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    txtImage.Text = some
                End If
            Else

                MsgBox("Cannot find file: " & sFilePath)
            End If
        End If
    End Sub

    Private Sub pbPhoto_DoubleClick(sender As Object, e As EventArgs) Handles pbPhoto.DoubleClick
        If txtImage.Text <> "" Then
            btnImage_Click(sender, e)
        End If
    End Sub
#End Region

#Region "History"


    Private Sub mnuInvoice_Click(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuInvoice.ItemClick
        ' The second argument is passed through to fn_access_allowed. The dialog opens only when
        ' bookings-edit access is granted.
        If Not fn_access_allowed(access_index.C_ACCESS_BOOKINGS_EDIT, True) Then Exit Sub

        Dim lTopRow As Integer
        Dim lFocusRow As Integer
        Dim iBkNo As Integer

        If viewHistory.SelectedRowsCount = 0 Then Exit Sub

        ' The booking number is taken from the focused row, which may not be one of the selected
        ' rows.
        iBkNo = viewHistory.GetFocusedRowCellValue("bi_bk_no")

        ' After the invoice dialog closes with OK, the history is reloaded and the focus and
        ' scroll position are put back by row position, not by booking number.
        If frmXInvoice.ShowDialog("Invoice", iBkNo, 0) = Windows.Forms.DialogResult.OK Then
            lTopRow = viewHistory.TopRowIndex
            lFocusRow = viewHistory.FocusedRowHandle
            pr_load_history()
            viewHistory.FocusedRowHandle = lFocusRow
            viewHistory.TopRowIndex = lTopRow

        End If

    End Sub

    Private Sub viewHistory_RowClick(sender As Object, e As RowClickEventArgs) Handles viewHistory.RowClick
        ' A double click on a row opens the same invoice dialog. Nothing is passed as the event
        ' arguments, which mnuInvoice_Click does not read.
        If e.Clicks = 2 Then
            mnuInvoice_Click(sender, Nothing)
        End If
    End Sub

    Private Sub mnuProperties_Click(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuProperties.ItemClick
        Dim lBkNo As Integer

        If viewHistory.SelectedRowsCount = 0 Then Exit Sub

        lBkNo = viewHistory.GetFocusedRowCellValue("bi_bk_no")

        frmXBkProp.ShowDialog(lBkNo)

    End Sub

#End Region

#Region "Check Boxes"


    Private Sub pr_feed_warning()
        ' Both messages can appear together, giving "No feed defined. No feed times set." The
        ' first part is empty when either feed type has text.
        If cmbFeedType.Text = "" And cmbFeedType2.Text = "" Then
            ssFeedWarning.Caption = "No feed defined. "
        Else
            ssFeedWarning.Caption = ""
        End If
        If Not chkFeedAM.Checked And Not chkFeedNoon.Checked And Not chkFeedPM.Checked And Not chkFeedNight.Checked Then
            ssFeedWarning.Caption = ssFeedWarning.Caption & "No feed times set."
        End If
    End Sub

    ''' <summary>
    ''' Every feed-time check box refreshes the same warning, so the status caption follows each
    ''' change without a separate update.
    ''' </summary>
    Private Sub chkFeedAM_CheckedChanged(sender As Object, e As EventArgs) Handles chkFeedAM.CheckedChanged
        pr_feed_warning()
    End Sub

    Private Sub chkFeedNoon_CheckedChanged(sender As Object, e As EventArgs) Handles chkFeedNoon.CheckedChanged
        pr_feed_warning()
    End Sub

    Private Sub chkFeedPM_CheckedChanged(sender As Object, e As EventArgs) Handles chkFeedPM.CheckedChanged
        pr_feed_warning()
    End Sub

    Private Sub chkFeedNight_CheckedChanged(sender As Object, e As EventArgs) Handles chkFeedNight.CheckedChanged
        pr_feed_warning()
    End Sub

#End Region

End Class
End Namespace
