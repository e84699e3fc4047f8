' Loads the look-and-feel and colour settings into the preferences form and keeps the task and
' custom-field tickboxes in step with the editors beside them. pr_load_colours first runs
' pr_load_skins to fill the skin and grid-style lists. It then fills every colour editor through
' fn_get_local_colour and the eight task rows from the shared gPrefs array. Last, it calls
' pr_reset_task_tickbox, which reads the Checked states set just before it. The two combo handlers
' apply a choice at once, through UserLookAndFeel.Default and gScheme. The three custom reset
' methods each tie nine text boxes and type combos to their tickboxes.
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Win32
Imports DevExpress.LookAndFeel
Imports DevExpress.Skins
Imports Microsoft.VisualBasic.DateAndTime
Imports Microsoft.VisualBasic.Interaction
Imports Microsoft.VisualBasic.Conversion
Imports System.Web
Imports System.Drawing.Imaging
Imports System.IO.File
Namespace PA
Partial Public Class frmXPreferences
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills both look-and-feel combos and selects the current values, so the lists open on what is
    ''' already in force rather than on an empty choice.
    ''' </summary>
    Private Sub pr_load_skins()

        Dim skin As SkinContainer
        ' Every skin registered with the DevExpress SkinManager is listed by name, and that name
        ' is what cmbSkins_SelectedIndexChanged passes back to SetSkinStyle.
        For Each skin In SkinManager.Default.Skins
            Me.cmbSkins.Properties.Items.Add(skin.SkinName)
        Next

        ' The active skin is kept in sDefaultSkin before anything can change it. If selecting it
        ' raises SelectedIndexChanged, the handler just reapplies the same skin.
        sDefaultSkin = UserLookAndFeel.Default.ActiveSkinName
        Me.cmbSkins.SelectedItem = sDefaultSkin

        Dim foo As Object
        ' FormatNames items are added as their ToString text, so cmbStyles only ever holds
        ' strings, which the CStr in cmbStyles_SelectedIndexChanged relies on.
        For Each foo In gScheme.FormatNames
            Me.cmbStyles.Properties.Items.Add(foo.ToString)
        Next
        ' As with skins, the style in force at load time is kept in sDefaultStyle. Selecting
        ' gGridStyle here can at most write the same value back through the style handler.
        sDefaultStyle = gGridStyle
        Me.cmbStyles.SelectedItem = gGridStyle


    End Sub

    ''' <summary>
    ''' Applies the chosen skin application-wide straight away, because it goes through
    ''' UserLookAndFeel.Default and not this form's own look and feel.
    ''' </summary>
    Private Sub cmbSkins_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSkins.SelectedIndexChanged
        UserLookAndFeel.Default.SetSkinStyle(cmbSkins.SelectedItem)
    End Sub

    ''' <summary>
    ''' Updates the shared gGridStyle first and then reloads the scheme onto viewFunctions, so that
    ''' grid previews the chosen style immediately.
    ''' </summary>
    Private Sub cmbStyles_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbStyles.SelectedIndexChanged
        gGridStyle = CStr(cmbStyles.SelectedItem)
        gScheme.LoadScheme(gGridStyle, Me.viewFunctions)
    End Sub

    '############################################################################################################
    '
    Private Sub pr_load_colours()

        ' Skins and styles are loaded as part of the colour load, so any caller of this method
        ' gets both combos filled too.
        pr_load_skins()

        ' Both progress editors share the 0 to 100 range that matches the value 100 given to
        ' AvailColours below.
        Me.editProgress.Maximum = 100
        Me.editHCEProgress.Maximum = 100

        ' A single AvailColours(100) row forms the sample data for both occupancy grids.
        Dim arrList As ArrayList = New ArrayList
        arrList.Add(New AvailColours(100))

        ' DataSource is cleared before the list is assigned, so each grid rebinds even if it
        ' already held a list. Both grids then share the same ArrayList and the same row object.
        Me.gcOccupied.DataSource = Nothing
        Me.gcOccupied.DataSource = arrList

        Me.gcHCEOccupied.DataSource = Nothing
        Me.gcHCEOccupied.DataSource = arrList

        ' Each colour comes from fn_get_local_colour with a key equal to the editor's own name and
        ' a fallback colour used as its default. Renaming an editor therefore also means keeping
        ' its key string in step.
        Me.colBgFree.Color = fn_get_local_colour("colBgFree", Color.Chartreuse)
        Me.colBgOccStart.Color = fn_get_local_colour("colBgOccStart", Color.Salmon)
        Me.colBgOccEnd.Color = fn_get_local_colour("colBgOccEnd", Color.Red)

        Me.colBgHCEFree.Color = fn_get_local_colour("colBgHCEFree", Color.ForestGreen)
        Me.colBgHCEOccStart.Color = fn_get_local_colour("colBgHCEOccStart", Color.IndianRed)
        Me.colBgHCEOccEnd.Color = fn_get_local_colour("colBgHCEOccEnd", Color.DarkRed)

        ' Preference slot 338 holds "Y" or something else, and only an exact "Y" ticks the
        ' horizontal-lines box.
        Me.chkHorizLines.Checked = (gPrefs(338) = "Y")

        Me.colFgEmpty.Color = fn_get_local_colour("colFgEmpty", Color.Black)
        Me.colBgEmpty.Color = fn_get_local_colour("colBgEmpty", Color.LimeGreen)

        Me.colFgOccupied.Color = fn_get_local_colour("colFgOccupied", Color.Black)
        Me.colBgOccupied.Color = fn_get_local_colour("colBgOccupied", Color.Magenta)

        Me.colFgFull.Color = fn_get_local_colour("colFgFull", Color.White)
        Me.colBgFull.Color = fn_get_local_colour("colBgFull", Color.Red)

        Me.colFgIsolated.Color = fn_get_local_colour("colFgIsolated", Color.White)
        Me.colBgIsolated.Color = fn_get_local_colour("colBgIsolated", Color.Black)

        Me.colFgThisPet.Color = fn_get_local_colour("colFgThisPet", Color.Black)
        Me.colBgThisPet.Color = fn_get_local_colour("colBgThisPet", Color.Yellow)

        Me.colFgThisBooking.Color = fn_get_local_colour("colFgThisBooking", Color.Black)
        Me.colBgThisBooking.Color = fn_get_local_colour("colBgThisBooking", Color.Cyan)

        'will use these as the defaults
        Me.colFgMale.Color = fn_get_local_colour("colFgMale", Color.Navy)
        ' The sex-based background defaults are Color.Empty, meaning no background colour is set
        ' unless one has been stored, while the foregrounds get real defaults.
        Me.colBgMale.Color = fn_get_local_colour("colBgMale", Color.Empty)

        Me.colFgFemale.Color = fn_get_local_colour("colFgFemale", Color.BlueViolet)
        Me.colBgFemale.Color = fn_get_local_colour("colBgFemale", Color.Empty)

        Me.colFgFemaleInSeason.Color = fn_get_local_colour("colFgFemaleInSeason", Color.Black)
        Me.colBgFemaleInSeason.Color = fn_get_local_colour("colBgFemaleInSeason", Color.Empty)

        Me.colFgFemaleSpey.Color = fn_get_local_colour("colFgFemaleSpey", Color.Cyan)
        Me.colBgFemaleSpey.Color = fn_get_local_colour("colBgFemaleSpey", Color.Empty)

        Me.colFgIsolate.Color = fn_get_local_colour("colFgIsolate", Color.White)
        Me.colBgIsolate.Color = fn_get_local_colour("colBgIsolate", Color.Black)

        Me.colFgMaleNeut.Color = fn_get_local_colour("colFgMaleNeut", Color.Red)
        Me.colBgMaleNeut.Color = fn_get_local_colour("colBgMaleNeut", Color.Empty)

        Me.colFgUnknown.Color = fn_get_local_colour("colFgUnknown", Color.DarkKhaki)
        Me.colBgUnknown.Color = fn_get_local_colour("colBgUnknown", Color.Empty)

        Me.colFgClosed.Color = fn_get_local_colour("colFgClosed", Color.Black)
        Me.colBgClosed.Color = fn_get_local_colour("colBgClosed", Color.White)

        Me.colEvenRow.Color = fn_get_local_colour("colEvenRow", Color.LightGray)
        Me.colOddRow.Color = fn_get_local_colour("colOddRow", Color.White)

        Me.colGridLines.Color = fn_get_local_colour("colGridLines", Color.DarkGray)

        Me.colFgGroom.Color = fn_get_local_colour("colFgGroom", Color.Black)
        Me.colBgGroom.Color = fn_get_local_colour("colBgGroom", Color.Tomato)

        Me.colFgHydro.Color = fn_get_local_colour("colFgHydro", Color.Black)
        Me.colBgHydro.Color = fn_get_local_colour("colBgHydro", Color.Tomato)

        Me.colFgWalking.Color = fn_get_local_colour("colFgWalking", Color.Black)
        Me.colBgWalking.Color = fn_get_local_colour("colBgWalking", Color.Tomato)

        Me.colFgDaycamp.Color = fn_get_local_colour("colFgDaycamp", Color.Black)
        Me.colBgDaycamp.Color = fn_get_local_colour("colBgDaycamp", Color.Tomato)

        ' Task colours are stored in gPrefs as text that must convert to an ARGB integer. Text
        ' that does not convert makes FromArgb's implicit conversion throw.
        Me.colTaskDone.Color = Color.FromArgb(gPrefs(760))
        Me.colTaskPickup.Color = Color.FromArgb(gPrefs(758))
        Me.colTaskDropoff.Color = Color.FromArgb(gPrefs(759))

        ' Task slot n uses gPrefs(760+n) as its on flag, gPrefs(768+n) as its name and
        ' gPrefs(776+n) as its colour. For example, task 3 reads 763, 771 and 779. When the flag
        ' is not "Y", the name and colour editors keep whatever they already hold.
        Me.chkTask1.Checked = False
        If gPrefs(761) = "Y" Then
            Me.chkTask1.Checked = True
            Me.txtTask1.Text = gPrefs(769)
            Me.colTask1.Color = Color.FromArgb(gPrefs(777))
        End If
        Me.chkTask2.Checked = False
        If gPrefs(762) = "Y" Then
            Me.chkTask2.Checked = True
            Me.txtTask2.Text = gPrefs(770)
            Me.colTask2.Color = Color.FromArgb(gPrefs(778))
        End If
        Me.chkTask3.Checked = False
        If gPrefs(763) = "Y" Then
            Me.chkTask3.Checked = True
            Me.txtTask3.Text = gPrefs(771)
            Me.colTask3.Color = Color.FromArgb(gPrefs(779))
        End If
        Me.chkTask4.Checked = False
        If gPrefs(764) = "Y" Then
            Me.chkTask4.Checked = True
            Me.txtTask4.Text = gPrefs(772)
            Me.colTask4.Color = Color.FromArgb(gPrefs(780))
        End If
        Me.chkTask5.Checked = False
        If gPrefs(765) = "Y" Then
            Me.chkTask5.Checked = True
            Me.txtTask5.Text = gPrefs(773)
            Me.colTask5.Color = Color.FromArgb(gPrefs(781))
        End If
        Me.chkTask6.Checked = False
        If gPrefs(766) = "Y" Then
            Me.chkTask6.Checked = True
            Me.txtTask6.Text = gPrefs(774)
            Me.colTask6.Color = Color.FromArgb(gPrefs(782))
        End If
        Me.chkTask7.Checked = False
        If gPrefs(767) = "Y" Then
            Me.chkTask7.Checked = True
            Me.txtTask7.Text = gPrefs(775)
            Me.colTask7.Color = Color.FromArgb(gPrefs(783))
        End If
        Me.chkTask8.Checked = False
        If gPrefs(768) = "Y" Then
            Me.chkTask8.Checked = True
            Me.txtTask8.Text = gPrefs(776)
            Me.colTask8.Color = Color.FromArgb(gPrefs(784))
        End If

        ' Must run after all eight Checked values are set, because the enabling and clearing it
        ' does depend on which slot is the highest ticked.
        pr_reset_task_tickbox() 'set the initial status of my tickboxes
        Me.colBgCheck.Color = fn_get_local_colour("colBgCheck", Color.LightGray)

    End Sub
    '############################################################################################################
    '
    Private Sub pr_reset_custom_tickbox()
        ' Each custom slot's text box and type combo are usable only while its tickbox is ticked.
        ' Unticking one leaves its entered text and selection in place, merely disabled.
        Me.txtCustom1.Enabled = Me.chkCustom1.Checked
        Me.txtCustom2.Enabled = Me.chkCustom2.Checked
        Me.txtCustom3.Enabled = Me.chkCustom3.Checked
        Me.txtcustom4.Enabled = Me.chkCustom4.Checked
        Me.txtCustom5.Enabled = Me.chkCustom5.Checked
        Me.txtCustom6.Enabled = Me.chkCustom6.Checked
        Me.txtCustom7.Enabled = Me.chkCustom7.Checked
        Me.txtCustom8.Enabled = Me.chkCustom8.Checked
        Me.txtCustom9.Enabled = Me.chkCustom9.Checked

        Me.cmbCustom1.Enabled = Me.chkCustom1.Checked
        Me.cmbCustom2.Enabled = Me.chkCustom2.Checked
        Me.cmbCustom3.Enabled = Me.chkCustom3.Checked
        Me.cmbCustom4.Enabled = Me.chkCustom4.Checked
        Me.cmbCustom5.Enabled = Me.chkCustom5.Checked
        Me.cmbCustom6.Enabled = Me.chkCustom6.Checked
        Me.cmbCustom7.Enabled = Me.chkCustom7.Checked
        Me.cmbCustom8.Enabled = Me.chkCustom8.Checked
        Me.cmbCustom9.Enabled = Me.chkCustom9.Checked

        ' An enabled combo with nothing chosen (SelectedIndex -1) is given "Text" as its type, so
        ' a newly ticked slot never stays without a type. Disabled combos are left untouched.
        If Me.cmbCustom1.Enabled And Me.cmbCustom1.SelectedIndex < 0 Then Me.cmbCustom1.SelectedItem = "Text"
        If Me.cmbCustom2.Enabled And Me.cmbCustom2.SelectedIndex < 0 Then Me.cmbCustom2.SelectedItem = "Text"
        If Me.cmbCustom3.Enabled And Me.cmbCustom3.SelectedIndex < 0 Then Me.cmbCustom3.SelectedItem = "Text"
        If Me.cmbCustom4.Enabled And Me.cmbCustom4.SelectedIndex < 0 Then Me.cmbCustom4.SelectedItem = "Text"
        If Me.cmbCustom5.Enabled And Me.cmbCustom5.SelectedIndex < 0 Then Me.cmbCustom5.SelectedItem = "Text"
        If Me.cmbCustom6.Enabled And Me.cmbCustom6.SelectedIndex < 0 Then Me.cmbCustom6.SelectedItem = "Text"
        If Me.cmbCustom7.Enabled And Me.cmbCustom7.SelectedIndex < 0 Then Me.cmbCustom7.SelectedItem = "Text"
        If Me.cmbCustom8.Enabled And Me.cmbCustom8.SelectedIndex < 0 Then Me.cmbCustom8.SelectedItem = "Text"
        If Me.cmbCustom9.Enabled And Me.cmbCustom9.SelectedIndex < 0 Then Me.cmbCustom9.SelectedItem = "Text"

    End Sub

    ''' <summary>
    ''' Same rule as pr_reset_custom_tickbox, applied to the nine CustomPet slots: editors follow
    ''' their tickbox, and a newly enabled combo with no selection defaults to "Text".
    ''' </summary>
    Private Sub pr_reset_custom_pet_tickbox()
        Me.txtCustomPet1.Enabled = Me.chkCustomPet1.Checked
        Me.txtCustomPet2.Enabled = Me.chkCustomPet2.Checked
        Me.txtCustomPet3.Enabled = Me.chkCustomPet3.Checked
        Me.txtCustomPet4.Enabled = Me.chkCustomPet4.Checked
        Me.txtCustomPet5.Enabled = Me.chkCustomPet5.Checked
        Me.txtCustomPet6.Enabled = Me.chkCustomPet6.Checked
        Me.txtCustomPet7.Enabled = Me.chkCustomPet7.Checked
        Me.txtCustomPet8.Enabled = Me.chkCustomPet8.Checked
        Me.txtCustomPet9.Enabled = Me.chkCustomPet9.Checked

        Me.cmbCustomPet1.Enabled = Me.chkCustomPet1.Checked
        Me.cmbCustomPet2.Enabled = Me.chkCustomPet2.Checked
        Me.cmbCustomPet3.Enabled = Me.chkCustomPet3.Checked
        Me.cmbCustomPet4.Enabled = Me.chkCustomPet4.Checked
        Me.cmbCustomPet5.Enabled = Me.chkCustomPet5.Checked
        Me.cmbCustomPet6.Enabled = Me.chkCustomPet6.Checked
        Me.cmbCustomPet7.Enabled = Me.chkCustomPet7.Checked
        Me.cmbCustomPet8.Enabled = Me.chkCustomPet8.Checked
        Me.cmbCustomPet9.Enabled = Me.chkCustomPet9.Checked

        ' Only combos just enabled with no selection get "Text", so a type already chosen on a
        ' ticked slot is kept.
        If Me.cmbCustomPet1.Enabled And Me.cmbCustomPet1.SelectedIndex < 0 Then Me.cmbCustomPet1.SelectedItem = "Text"
        If Me.cmbCustomPet2.Enabled And Me.cmbCustomPet2.SelectedIndex < 0 Then Me.cmbCustomPet2.SelectedItem = "Text"
        If Me.cmbCustomPet3.Enabled And Me.cmbCustomPet3.SelectedIndex < 0 Then Me.cmbCustomPet3.SelectedItem = "Text"
        If Me.cmbCustomPet4.Enabled And Me.cmbCustomPet4.SelectedIndex < 0 Then Me.cmbCustomPet4.SelectedItem = "Text"
        If Me.cmbCustomPet5.Enabled And Me.cmbCustomPet5.SelectedIndex < 0 Then Me.cmbCustomPet5.SelectedItem = "Text"
        If Me.cmbCustomPet6.Enabled And Me.cmbCustomPet6.SelectedIndex < 0 Then Me.cmbCustomPet6.SelectedItem = "Text"
        If Me.cmbCustomPet7.Enabled And Me.cmbCustomPet7.SelectedIndex < 0 Then Me.cmbCustomPet7.SelectedItem = "Text"
        If Me.cmbCustomPet8.Enabled And Me.cmbCustomPet8.SelectedIndex < 0 Then Me.cmbCustomPet8.SelectedItem = "Text"
        If Me.cmbCustomPet9.Enabled And Me.cmbCustomPet9.SelectedIndex < 0 Then Me.cmbCustomPet9.SelectedItem = "Text"

    End Sub

    ''' <summary>
    ''' Same rule again for the nine CustomBk slots: text box and combo follow their tickbox, and an
    ''' enabled combo with no selection falls back to "Text".
    ''' </summary>
    Private Sub pr_reset_custom_booking_tickbox()
        Me.txtCustomBk1.Enabled = Me.chkCustomBk1.Checked
        Me.txtCustomBk2.Enabled = Me.chkCustomBk2.Checked
        Me.txtCustomBk3.Enabled = Me.chkCustomBk3.Checked
        Me.txtCustomBk4.Enabled = Me.chkCustomBk4.Checked
        Me.txtCustomBk5.Enabled = Me.chkCustomBk5.Checked
        Me.txtCustomBk6.Enabled = Me.chkCustomBk6.Checked
        Me.txtCustomBk7.Enabled = Me.chkCustomBk7.Checked
        Me.txtCustomBk8.Enabled = Me.chkCustomBk8.Checked
        Me.txtCustomBk9.Enabled = Me.chkCustomBk9.Checked

        Me.cmbCustomBk1.Enabled = Me.chkCustomBk1.Checked
        Me.cmbCustomBk2.Enabled = Me.chkCustomBk2.Checked
        Me.cmbCustomBk3.Enabled = Me.chkCustomBk3.Checked
        Me.cmbCustomBk4.Enabled = Me.chkCustomBk4.Checked
        Me.cmbCustomBk5.Enabled = Me.chkCustomBk5.Checked
        Me.cmbCustomBk6.Enabled = Me.chkCustomBk6.Checked
        Me.cmbCustomBk7.Enabled = Me.chkCustomBk7.Checked
        Me.cmbCustomBk8.Enabled = Me.chkCustomBk8.Checked
        Me.cmbCustomBk9.Enabled = Me.chkCustomBk9.Checked

        ' As in the other two groups, "Text" is only filled in where a ticked slot has no type
        ' yet.
        If Me.cmbCustomBk1.Enabled And Me.cmbCustomBk1.SelectedIndex < 0 Then Me.cmbCustomBk1.SelectedItem = "Text"
        If Me.cmbCustomBk2.Enabled And Me.cmbCustomBk2.SelectedIndex < 0 Then Me.cmbCustomBk2.SelectedItem = "Text"
        If Me.cmbCustomBk3.Enabled And Me.cmbCustomBk3.SelectedIndex < 0 Then Me.cmbCustomBk3.SelectedItem = "Text"
        If Me.cmbCustomBk4.Enabled And Me.cmbCustomBk4.SelectedIndex < 0 Then Me.cmbCustomBk4.SelectedItem = "Text"
        If Me.cmbCustomBk5.Enabled And Me.cmbCustomBk5.SelectedIndex < 0 Then Me.cmbCustomBk5.SelectedItem = "Text"
        If Me.cmbCustomBk6.Enabled And Me.cmbCustomBk6.SelectedIndex < 0 Then Me.cmbCustomBk6.SelectedItem = "Text"
        If Me.cmbCustomBk7.Enabled And Me.cmbCustomBk7.SelectedIndex < 0 Then Me.cmbCustomBk7.SelectedItem = "Text"
        If Me.cmbCustomBk8.Enabled And Me.cmbCustomBk8.SelectedIndex < 0 Then Me.cmbCustomBk8.SelectedItem = "Text"
        If Me.cmbCustomBk9.Enabled And Me.cmbCustomBk9.SelectedIndex < 0 Then Me.cmbCustomBk9.SelectedItem = "Text"

    End Sub

    ''' <summary>
    ''' Keeps the ticked tasks a run that grows and shrinks only at its top. Everything starts
    ''' disabled, and then the nested Else chain walks down from slot 8 to the highest ticked slot
    ''' k. Slot k gets its tickbox, name and colour enabled, and tickbox k+1 is enabled so the next
    ''' slot can be ticked. Slots below k stay locked, and every slot above k has its name and
    ''' colour cleared.
    ''' </summary>
    Private Sub pr_reset_task_tickbox()
        'now need to allow user to 'select' tickboxes in seq, ie. only activate if lower boxes are selected

        Me.chkTask1.Enabled = False
        ' Disabling all 24 controls first means that after the chain only the top ticked slot and
        ' the next tickbox are enabled, whatever was enabled before.
        Me.chkTask2.Enabled = False
        Me.chkTask3.Enabled = False
        Me.chkTask4.Enabled = False
        Me.chkTask5.Enabled = False
        Me.chkTask6.Enabled = False
        Me.chkTask7.Enabled = False
        Me.chkTask8.Enabled = False

        Me.txtTask1.Enabled = False
        Me.txtTask2.Enabled = False
        Me.txtTask3.Enabled = False
        Me.txtTask4.Enabled = False
        Me.txtTask5.Enabled = False
        Me.txtTask6.Enabled = False
        Me.txtTask7.Enabled = False
        Me.txtTask8.Enabled = False

        Me.colTask1.Enabled = False
        Me.colTask2.Enabled = False
        Me.colTask3.Enabled = False
        Me.colTask4.Enabled = False
        Me.colTask5.Enabled = False
        Me.colTask6.Enabled = False
        Me.colTask7.Enabled = False
        Me.colTask8.Enabled = False

        ' With task 8 ticked there is no higher slot to offer, so only slot 8 is left editable or
        ' untickable.
        If Me.chkTask8.Checked = True Then
            Me.chkTask8.Enabled = True
            Me.txtTask8.Enabled = True
            Me.colTask8.Enabled = True

        Else
            ' Reaching an Else means this slot is unticked and above the highest ticked one, so
            ' its name and colour are wiped. A gap below the highest ticked slot, such as 1 and 3
            ' ticked with 2 not, is not cleared.
            Me.colTask8.Color = Color.Empty
            Me.txtTask8.Text = ""

            ' Worked case: with tasks 1 to 3 ticked, slots 8 to 4 are cleared in turn, then this
            ' pattern at slot 3 enables chkTask3, txtTask3 and colTask3 plus chkTask4. Tasks 1 and
            ' 2 stay locked.
            If Me.chkTask7.Checked Then
                ' Inside this Else branch chkTask8 is already known to be unticked, so slot 7 is
                ' the top of the run and is made editable.
                If chkTask8.Checked = False Then
                    Me.chkTask7.Enabled = True
                    Me.txtTask7.Enabled = True
                    Me.colTask7.Enabled = True
                End If
                ' Offering only the next tickbox means tasks can be added solely one above the
                ' current top.
                Me.chkTask8.Enabled = True
            Else
                Me.colTask7.Color = Color.Empty
                Me.txtTask7.Text = ""

                If Me.chkTask6.Checked Then
                    If chkTask7.Checked = False Then
                        Me.chkTask6.Enabled = True
                        Me.txtTask6.Enabled = True
                        Me.colTask6.Enabled = True
                    End If
                    Me.chkTask7.Enabled = True
                Else
                    Me.colTask6.Color = Color.Empty
                    Me.txtTask6.Text = ""

                    If Me.chkTask5.Checked Then
                        If chkTask6.Checked = False Then
                            Me.chkTask5.Enabled = True
                            Me.txtTask5.Enabled = True
                            Me.colTask5.Enabled = True
                        End If
                        Me.chkTask6.Enabled = True
                    Else
                        Me.colTask5.Color = Color.Empty
                        Me.txtTask5.Text = ""

                        If Me.chkTask4.Checked Then
                            If Me.chkTask5.Checked = False Then
                                Me.chkTask4.Enabled = True
                                Me.txtTask4.Enabled = True
                                Me.colTask4.Enabled = True
                            End If
                            Me.chkTask5.Enabled = True
                        Else
                            Me.colTask4.Color = Color.Empty
                            Me.txtTask4.Text = ""

                            If Me.chkTask3.Checked Then
                                If Me.chkTask4.Checked = False Then
                                    Me.chkTask3.Enabled = True
                                    Me.txtTask3.Enabled = True
                                    Me.colTask3.Enabled = True
                                End If
                                Me.chkTask4.Enabled = True
                            Else
                                Me.colTask3.Color = Color.Empty
                                Me.txtTask3.Text = ""

                                If Me.chkTask2.Checked Then
                                    If Me.chkTask3.Checked = False Then
                                        Me.chkTask2.Enabled = True
                                        Me.txtTask2.Enabled = True
                                        Me.colTask2.Enabled = True
                                    End If
                                    Me.chkTask3.Enabled = True
                                Else
                                    Me.colTask2.Color = Color.Empty
                                    Me.txtTask2.Text = ""

                                    If Me.chkTask1.Checked Then
                                        If Me.chkTask2.Checked = False Then
                                            Me.chkTask1.Enabled = True
                                            Me.txtTask1.Enabled = True
                                            Me.colTask1.Enabled = True
                                        End If
                                        Me.chkTask2.Enabled = True
                                    Else
                                        ' No task is ticked at all, so only the first tickbox is
                                        ' offered, and slot 1's name and colour are cleared like
                                        ' every slot above it.
                                        Me.chkTask1.Enabled = True
                                        Me.colTask1.Color = Color.Empty
                                        Me.txtTask1.Text = ""

                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub


End Class
End Namespace
