' Copies the appearance and function-key settings out of the preferences form's controls, and
' fills the function-key grid from the stored settings. Skin, grid style and most colour pickers
' go straight to the "Global" section of the ini file through inifile.pr_ini_write. The
' horizontal-lines flag, the task colours and the eight custom task slots go into the shared
' gPrefs array instead. Function keys make a round trip: pr_load_functions turns the codes in
' gPrefs(201) to gPrefs(211) into display text through fn_key_string and binds them to gcFunction,
' and pr_store_functions reads the grid's action cells back into the same slots through
' fn_key_value.
Imports System.Windows.Forms
Imports DevExpress.XtraEditors

Namespace PA
Partial Public Class frmXPreferences
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Saves the colour tab. Each colour is written only when its picker holds something other than
    ''' Color.Empty, so a picker left empty leaves the stored value as it was and does not clear it.
    ''' Colours are stored as the decimal text of Color.ToArgb, a signed 32-bit value: opaque red
    ''' (A=255, R=255, G=0, B=0) is &amp;HFFFF0000, which is written as "-65536".
    ''' </summary>
    Private Sub pr_store_colours()

        'Cell filling theme
        Call inifile.pr_ini_write("Global", "skin", cmbSkins.SelectedItem)
        Call inifile.pr_ini_write("Global", "GridStyle", cmbStyles.SelectedItem)

        ' Each ini key is spelled the same as its picker control, so whatever reads these colours
        ' back must use the same key names. The Free, OccStart and OccEnd backgrounds come in a
        ' plain set and an HCE set.
        If colBgFree.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colBgFree", colBgFree.Color.ToArgb.ToString)
        End If
        If colBgOccStart.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colBgOccStart", colBgOccStart.Color.ToArgb.ToString)
        End If
        If colBgOccEnd.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colBgOccEnd", colBgOccEnd.Color.ToArgb.ToString)
        End If
        If colBgHCEFree.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colBgHCEFree", colBgHCEFree.Color.ToArgb.ToString)
        End If
        If colBgHCEOccStart.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colBgHCEOccStart", colBgHCEOccStart.Color.ToArgb.ToString)
        End If
        If colBgHCEOccEnd.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colBgHCEOccEnd", colBgHCEOccEnd.Color.ToArgb.ToString)
        End If

        ' Unlike the colours around it, this flag goes into gPrefs slot 338, not the ini file, and
        ' is written on every save as "Y" or "N", whatever its state.
        gPrefs(338) = IIf(chkHorizLines.Checked = True, "Y", "N")

        ' Foreground and background pickers come in pairs per cell state, and each side is checked
        ' against Color.Empty on its own. One side of a pair can therefore be saved while the
        ' other keeps its old value.
        If colFgEmpty.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colFgEmpty", colFgEmpty.Color.ToArgb.ToString)
        End If
        If colBgEmpty.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colBgEmpty", colBgEmpty.Color.ToArgb.ToString)
        End If
        If colFgOccupied.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colFgOccupied", colFgOccupied.Color.ToArgb.ToString)
        End If
        If colBgOccupied.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colBgOccupied", colBgOccupied.Color.ToArgb.ToString)
        End If
        If colFgFull.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colFgFull", colFgFull.Color.ToArgb.ToString)
        End If
        If colBgFull.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colBgFull", colBgFull.Color.ToArgb.ToString)
        End If
        If colFgIsolated.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colFgIsolated", colFgIsolated.Color.ToArgb.ToString)
        End If
        If colBgIsolated.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colBgIsolated", colBgIsolated.Color.ToArgb.ToString)
        End If
        If colFgThisPet.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colFgThisPet", colFgThisPet.Color.ToArgb.ToString)
        End If
        If colBgThisPet.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colBgThisPet", colBgThisPet.Color.ToArgb.ToString)
        End If
        If colFgThisBooking.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colFgThisBooking", colFgThisBooking.Color.ToArgb.ToString)
        End If
        If colBgThisBooking.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colBgThisBooking", colBgThisBooking.Color.ToArgb.ToString)
        End If
        If colFgMale.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colFgMale", colFgMale.Color.ToArgb.ToString)
        End If
        If colBgMale.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colBgMale", colBgMale.Color.ToArgb.ToString)
        End If
        If colFgMaleNeut.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colFgMaleNeut", colFgMaleNeut.Color.ToArgb.ToString)
        End If
        If colBgMaleNeut.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colBgMaleNeut", colBgMaleNeut.Color.ToArgb.ToString)
        End If
        If colFgFemale.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colFgFemale", colFgFemale.Color.ToArgb.ToString)
        End If
        If colBgFemale.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colBgFemale", colBgFemale.Color.ToArgb.ToString)
        End If
        If colFgFemaleSpey.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colFgFemaleSpey", colFgFemaleSpey.Color.ToArgb.ToString)
        End If
        If colBgFemaleSpey.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colBgFemaleSpey", colBgFemaleSpey.Color.ToArgb.ToString)
        End If
        If colFgFemaleInSeason.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colFgFemaleInSeason", colFgFemaleInSeason.Color.ToArgb.ToString)
        End If
        If colBgFemaleInSeason.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colBgFemaleInSeason", colBgFemaleInSeason.Color.ToArgb.ToString)
        End If
        If colFgIsolate.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colFgIsolate", colFgIsolate.Color.ToArgb.ToString)
        End If
        If colBgIsolate.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colBgIsolate", colBgIsolate.Color.ToArgb.ToString)
        End If
        If colFgUnknown.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colFgUnknown", colFgUnknown.Color.ToArgb.ToString)
        End If
        If colBgUnknown.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colBgUnknown", colBgUnknown.Color.ToArgb.ToString)
        End If
        If colFgClosed.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colFgClosed", colFgClosed.Color.ToArgb.ToString)
        End If
        If colBgClosed.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colBgClosed", colBgClosed.Color.ToArgb.ToString)
        End If
        ' The alternating row colours and the grid-line colour follow the same rule: written as
        ' ARGB text only when set.
        If colEvenRow.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colEvenRow", colEvenRow.Color.ToArgb.ToString)
        End If
        If colOddRow.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colOddRow", colOddRow.Color.ToArgb.ToString)
        End If
        If colGridLines.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colGridLines", colGridLines.Color.ToArgb.ToString)
        End If

        ' The groom, hydro, walking and daycamp pairs use the same key-equals-control-name scheme
        ' in the "Global" section.
        If colFgGroom.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colFgGroom", colFgGroom.Color.ToArgb.ToString)
        End If
        If colBgGroom.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colBgGroom", colBgGroom.Color.ToArgb.ToString)
        End If

        If colFgHydro.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colFgHydro", colFgHydro.Color.ToArgb.ToString)
        End If

        If colBgHydro.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colBgHydro", colBgHydro.Color.ToArgb.ToString)
        End If

        If colFgWalking.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colFgWalking", colFgWalking.Color.ToArgb.ToString)
        End If
        If colBgWalking.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colBgWalking", colBgWalking.Color.ToArgb.ToString)
        End If

        If colFgDaycamp.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colFgDaycamp", colFgDaycamp.Color.ToArgb.ToString)
        End If
        If colBgDaycamp.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colBgDaycamp", colBgDaycamp.Color.ToArgb.ToString)
        End If

        ' The three fixed task colours go to gPrefs rather than the ini file, and their slots are
        ' not in picker order: done is 760, pickup 758, dropoff 759.
        If colTaskDone.Color <> Color.Empty Then
            gPrefs(760) = colTaskDone.Color.ToArgb.ToString
        End If

        If colTaskPickup.Color <> Color.Empty Then
            gPrefs(758) = colTaskPickup.Color.ToArgb.ToString
        End If

        If colTaskDropoff.Color <> Color.Empty Then
            gPrefs(759) = colTaskDropoff.Color.ToArgb.ToString
        End If

        ' Custom tasks 1 to 8 each use three slots in parallel blocks: the enabled flag at 760+n,
        ' the name at 768+n and the colour at 776+n, so task 3 uses 763, 771 and 779. The flag is
        ' reset to an empty string first and becomes "Y" only when the box is ticked and a colour
        ' is chosen, so a ticked task with no colour is saved as not enabled. When the flag stays
        ' empty, the name and colour slots are not touched and keep their earlier contents.
        gPrefs(761) = ""
        If chkTask1.Checked = True And colTask1.Color <> Color.Empty Then
            gPrefs(761) = "Y"
            gPrefs(769) = txtTask1.Text
            gPrefs(777) = colTask1.Color.ToArgb.ToString
        End If
        gPrefs(762) = ""
        If chkTask2.Checked = True And colTask2.Color <> Color.Empty Then
            gPrefs(762) = "Y"
            gPrefs(770) = txtTask2.Text
            gPrefs(778) = colTask2.Color.ToArgb.ToString
        End If
        gPrefs(763) = ""
        If chkTask3.Checked = True And colTask3.Color <> Color.Empty Then
            gPrefs(763) = "Y"
            gPrefs(771) = txtTask3.Text
            gPrefs(779) = colTask3.Color.ToArgb.ToString
        End If
        gPrefs(764) = ""
        If chkTask4.Checked = True And colTask4.Color <> Color.Empty Then
            gPrefs(764) = "Y"
            gPrefs(772) = txtTask4.Text
            gPrefs(780) = colTask4.Color.ToArgb.ToString
        End If
        gPrefs(765) = ""
        If chkTask5.Checked = True And colTask5.Color <> Color.Empty Then
            gPrefs(765) = "Y"
            gPrefs(773) = txtTask5.Text
            gPrefs(781) = colTask5.Color.ToArgb.ToString
        End If
        gPrefs(766) = ""
        If chkTask6.Checked = True And colTask6.Color <> Color.Empty Then
            gPrefs(766) = "Y"
            gPrefs(774) = txtTask6.Text
            gPrefs(782) = colTask6.Color.ToArgb.ToString
        End If
        gPrefs(767) = ""
        If chkTask7.Checked = True And colTask7.Color <> Color.Empty Then
            gPrefs(767) = "Y"
            gPrefs(775) = txtTask7.Text
            gPrefs(783) = colTask7.Color.ToArgb.ToString
        End If
        gPrefs(768) = ""
        If chkTask8.Checked = True And colTask8.Color <> Color.Empty Then
            gPrefs(768) = "Y"
            gPrefs(776) = txtTask8.Text
            gPrefs(784) = colTask8.Color.ToArgb.ToString
        End If

        ' Saved last but in the same section and format as the other ini colours; it is checked
        ' against Color.Empty in the same way.
        If colBgCheck.Color <> Color.Empty Then
            Call inifile.pr_ini_write("Global", "colBgCheck", colBgCheck.Color.ToArgb.ToString)
        End If

    End Sub


    ''' <summary>
    ''' Fills the choice list of editFunction and builds the twelve grid rows for F1 to F12. The
    ''' item texts here must match fn_key_string's return values character for character, including
    ''' spacing and spelling. That is how each stored code shows as one of the listed choices.
    ''' </summary>
    Private Sub pr_load_functions()

        editFunction.Items.Clear()
        ' The empty first item matches what fn_key_string returns for an unassigned or unknown
        ' code, so such a key shows a blank choice.
        editFunction.Items.Add("")
        editFunction.Items.Add("<Reserved>")
        editFunction.Items.Add("<Refresh>")
        editFunction.Items.Add("<PetAdmin Help>")
        editFunction.Items.Add("Add Booking")
        editFunction.Items.Add("Add Provisional Booking")
        editFunction.Items.Add("Add Stand By Booking")
        editFunction.Items.Add("Availability")
        editFunction.Items.Add("Check In")
        editFunction.Items.Add("Check Out")
        editFunction.Items.Add("Filing Cabinet -> Bookings")
        editFunction.Items.Add("Filing Cabinet -> Customers")
        editFunction.Items.Add("Filing Cabinet -> Pets")
        editFunction.Items.Add("Filing Cabinet -> Invoices")
        editFunction.Items.Add("Filing Cabinet -> Adhocs")
        editFunction.Items.Add("Filing Cabinet -> Payments")
        editFunction.Items.Add("Filing cabinet -> Vets")
        editFunction.Items.Add("Filing Cabinet -> Run View")
        editFunction.Items.Add("Filing Cabinet -> Address Book")
        editFunction.Items.Add("Filing Cabinet -> Insurers")
        editFunction.Items.Add("To Do -> Tasks")
        editFunction.Items.Add("To Do -> Transport")
        editFunction.Items.Add("To Do -> Services")
        editFunction.Items.Add("To Do -> Movements")
        editFunction.Items.Add("Reports")
        editFunction.Items.Add("Menu -> Setup -> System Setup")
        editFunction.Items.Add("Menu -> Setup -> Preferences")
        editFunction.Items.Add("Menu -> Setup -> Reports")
        editFunction.Items.Add("Menu -> Setup -> Training")
        editFunction.Items.Add("Menu -> Setup -> Events")
        editFunction.Items.Add("Menu -> Setup -> Date Ranges")
        editFunction.Items.Add("Menu -> Databse -> Outlook Export")
        editFunction.Items.Add("Menu -> Database -> Backup/Restore")
        editFunction.Items.Add("Menu -> Database -> Audit Trail")
        editFunction.Items.Add("Menu -> Database -> Query")
        editFunction.Items.Add("Menu ->Booking -> Quick Quote")
        editFunction.Items.Add("Menu -> Daily Notes")
        editFunction.Items.Add("Logoff")
        editFunction.Items.Add("Exit")

        ' Cleared first so a reload does not add a second set of twelve rows. Rows are added in
        ' key order because pr_store_functions reads them back by row position.
        arFuncKeys.Clear()
        ' F1 is always shown as <PetAdmin Help> and is not read from gPrefs. pr_store_functions
        ' likewise skips row 0 and blanks gPrefs(200).
        arFuncKeys.Add(New PrefFuncKeys("Function key F1", "<PetAdmin Help>"))
        ' Key Fn reads slot 199+n, so F2 uses gPrefs(201) and F5 uses gPrefs(204), up to F12 at
        ' gPrefs(211).
        arFuncKeys.Add(New PrefFuncKeys("Function key F2", fn_key_string(gPrefs(201))))
        arFuncKeys.Add(New PrefFuncKeys("Function key F3", fn_key_string(gPrefs(202))))
        arFuncKeys.Add(New PrefFuncKeys("Function key F4", fn_key_string(gPrefs(203))))
        arFuncKeys.Add(New PrefFuncKeys("Function key F5", fn_key_string(gPrefs(204))))
        arFuncKeys.Add(New PrefFuncKeys("Function key F6", fn_key_string(gPrefs(205))))
        arFuncKeys.Add(New PrefFuncKeys("Function key F7", fn_key_string(gPrefs(206))))
        arFuncKeys.Add(New PrefFuncKeys("Function key F8", fn_key_string(gPrefs(207))))
        arFuncKeys.Add(New PrefFuncKeys("Function key F9", fn_key_string(gPrefs(208))))
        arFuncKeys.Add(New PrefFuncKeys("Function key F10", fn_key_string(gPrefs(209))))
        arFuncKeys.Add(New PrefFuncKeys("Function key F11", fn_key_string(gPrefs(210))))
        arFuncKeys.Add(New PrefFuncKeys("Function key F12", fn_key_string(gPrefs(211))))

        ' Binding the list makes the grid show one row per PrefFuncKeys entry, in the order they
        ' were added.
        gcFunction.DataSource = arFuncKeys

    End Sub


    ''' <summary>
    ''' Turns a stored function-key code, held as text, into its display string. The codes do not
    ''' follow list order; for example, "36" and "37" sit between "1" and "2" in the list. The
    ''' mapping is therefore kept by value, not by position. Matching is exact string comparison, so
    ''' " 5" or "05" does not match "5".
    ''' </summary>
    Private Function fn_key_string(ByVal s As String) As String

        Select Case s
            Case "38"
                Return ("<Reserved>")
            Case "39"
                Return ("<Refresh>")
            Case "1"
                Return ("Add Booking")
            Case "36"
                Return ("Add Provisional Booking")
            Case "37"
                Return ("Add Stand By Booking")
            Case "2"
                Return ("Availability")
            Case "3"
                Return ("Check In")
            Case "4"
                Return ("Check Out")
            Case "5"
                Return ("Filing Cabinet -> Bookings")
            Case "6"
                Return ("Filing Cabinet -> Customers")
            Case "7"
                Return ("Filing Cabinet -> Pets")
            Case "8"
                Return ("Filing Cabinet -> Invoices")
            Case "21"
                Return ("Filing Cabinet -> Adhocs")
            Case "30"
                Return ("Filing Cabinet -> Payments")
            Case "31"
                Return ("Filing cabinet -> Vets")
            Case "9"
                Return ("Filing Cabinet -> Run View")
            Case "10"
                Return ("Filing Cabinet -> Address Book")
            Case "11"
                Return ("Filing Cabinet -> Insurers")
            Case "12"
                Return ("To Do -> Tasks")
            Case "35"
                Return ("To Do -> Transport")
            Case "13"
                Return ("To Do -> Services")
            Case "14"
                Return ("To Do -> Movements")
            Case "15"
                Return ("Reports")
            Case "16"
                Return ("Menu -> Setup -> System Setup")
            Case "18"
                Return ("Menu -> Setup -> Preferences")
            Case "32"
                Return ("Menu -> Setup -> Reports")
            Case "28"
                Return ("Menu -> Setup -> Training")
            Case "29"
                Return ("Menu -> Setup -> Events")
            Case "34"
                Return ("Menu -> Setup -> Date Ranges")
            Case "22"
                Return ("Menu -> Databse -> Outlook Export")
            Case "17"
                Return ("Menu -> Database -> Backup/Restore")
            Case "24"
                Return ("Menu -> Database -> Audit Trail")
            Case "25"
                Return ("Menu -> Database -> Query")
            Case "33"
                Return ("Menu ->Booking -> Quick Quote")
            Case "27"
                Return ("Menu -> Daily Notes")
            Case "20"
                Return ("Logoff")
            Case "19"
                Return ("Exit")
        End Select

        ' Reached for every code with no case above, such as "", "23" or "26", which are gaps in
        ' the numbering. The empty text selects the blank first item of editFunction.
        Return ("")

    End Function

    ''' <summary>
    ''' Writes the grid's chosen actions back to gPrefs(201) to gPrefs(211), reading row handles 1
    ''' to 11, which are F2 to F12 in the order pr_load_functions added them. Row 0 (F1) is not
    ''' read, and its slot gPrefs(200) is set to empty. For the keys to reappear on the next load,
    ''' fn_key_value must return, for each action, the code that fn_key_string maps back to that
    ''' same text.
    ''' </summary>
    Private Sub pr_store_functions()

        gPrefs(200) = ""
        ' Row handle n goes to slot 200+n, so row 4 (F5) is stored in gPrefs(204) and row 11 (F12)
        ' in gPrefs(211).
        gPrefs(201) = fn_key_value(viewFunctions.GetRowCellValue(1, "action"))
        gPrefs(202) = fn_key_value(viewFunctions.GetRowCellValue(2, "action"))
        gPrefs(203) = fn_key_value(viewFunctions.GetRowCellValue(3, "action"))
        gPrefs(204) = fn_key_value(viewFunctions.GetRowCellValue(4, "action"))
        gPrefs(205) = fn_key_value(viewFunctions.GetRowCellValue(5, "action"))
        gPrefs(206) = fn_key_value(viewFunctions.GetRowCellValue(6, "action"))
        gPrefs(207) = fn_key_value(viewFunctions.GetRowCellValue(7, "action"))
        gPrefs(208) = fn_key_value(viewFunctions.GetRowCellValue(8, "action"))
        gPrefs(209) = fn_key_value(viewFunctions.GetRowCellValue(9, "action"))
        gPrefs(210) = fn_key_value(viewFunctions.GetRowCellValue(10, "action"))
        gPrefs(211) = fn_key_value(viewFunctions.GetRowCellValue(11, "action"))

    End Sub


End Class
End Namespace
