' Fills in one shared edit form when it loads. The form can add or modify a row in one of many
' lookup and settings tables, or a payment. Every panel is sized first. Then pTable picks the
' single panel to show, and its combos and lists are filled. When pAction is "Modify", the row
' keyed by pKey is read into the controls. The caller must set pAction, pTable, pKey and, for some
' tables, pString1, pCustNo, pBkNo, pAmounts and pAmountToPay before the form loads. The handler
' stores several values in form fields, such as sAction, sCurrTitle, sOrigPayType, sCurrSource,
' sCurrZoneCode, iCustNo, vBkNo, vAmounts, iBkNo, dDepositReqd and dVAT.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraEditors.Repository
Imports System.Drawing.Text
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraGrid.Columns
Namespace PA
Partial Public Class frmXSystemEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each Modify branch follows the same pattern. It builds a select on the table's key, calls
    ''' Read once and copies fields from that first row. It then closes the reader before anything
    ''' else reuses rs. If no row matches the key, Read returns False and the field reads that
    ''' follow raise an exception instead of leaving the controls blank.
    ''' </summary>
    Private Sub frmSystemEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sSQL As String
        Dim i As Integer
        Dim sMod As String
        Dim rs As OleDb.OleDbDataReader

        ' This runs before the fixed 450 by 335 size is set below. If it applies a stored size,
        ' the later Width and Height replace it.
        Call inifile.pr_load_form(Me)

        ' Delays EditValueChanged on the club and resource time editors by 2000 milliseconds where
        ' the editors buffer changes. Handlers on these editors then run once typing pauses rather
        ' than on every keystroke.
        dtpClubTime.Properties.EditValueChangedDelay = 2000
        dtpStartTime.Properties.EditValueChangedDelay = 2000
        dtpEndTime.Properties.EditValueChangedDelay = 2000

        ' The window size is fixed here, whichever panel ends up shown, so each panel has to fit
        ' within it.
        Me.Width = 450
        Me.Height = 335
        Call common.pr_set_icons_16(ImageCollection1)

        ' Every panel is sized the same way whichever table is being edited. Only sfService is
        ' hidden here. Each branch of the Select below sets Visible to True on its own panel, and
        ' sfService becomes visible only in the "tblservice" branch.
        Call pr_size_subform(sfAnimal)
        Call pr_size_subform(sfCategory)
        Call pr_size_subform(sfBreed)
        Call pr_size_subform(sfRun)
        Call pr_size_subform(sfColour)
        Call pr_size_subform(sfTitle)
        sfService.Visible = False
        Call pr_size_subform(sfInnoculation)
        Call pr_size_subform(sfVat)
        Call pr_size_subform(sfExtra)
        Call pr_size_subform(sfFeed)
        Call pr_size_subform(sfPayment)
        Call pr_size_subform(sfRunType)
        Call pr_size_subform(sfMSWord)
        Call pr_size_subform(sfRTF)
        Call pr_size_subform(sfTemplate)
        Call pr_size_subform(sfUser)
        Call pr_size_subform(sfPayRef)
        Call pr_size_subform(sfSource)
        Call pr_size_subform(sfPickup)
        Call pr_size_subform(sfTraining)
        Call pr_size_subform(sfLocation)
        Call pr_size_subform(sfClub)
        Call pr_size_subform(sfResource)
        Call pr_size_subform(sfSMS)
        Call pr_size_subform(sfComments)
        Call pr_size_subform(sfCustom)
        Call pr_size_subform(sfTranslate)
        Call pr_size_subform(sfSurcharge)
        Call pr_size_subform(sfRunClosed)
        Call pr_size_subform(sfScoreValue)
        Call pr_size_subform(sfScoreResult)

        ' sAction is copied only for "Add" or "Modify"; any other pAction leaves sAction
        ' unchanged. The branches below test pAction directly. An unexpected value therefore
        ' behaves like Add where a branch tests for "Modify", and like Modify where a branch tests
        ' for "Add" (breed, user and payment).
        Select Case pAction
            Case "Add"
                sAction = "Add"
            Case "Modify"
                sAction = "Modify"
            Case Else
        End Select

        ' A pTable value not listed here matches no branch, so the form loads with every panel
        ' sized and none made visible by this handler.
        Select Case pTable

            ' Breeds hang off a species and a bill category, so both combos are filled before a
            ' value is chosen in either mode. In Add mode, pString1, when set, preselects the
            ' species by its description.
            Case "tblbreed"
                sfBreed.Visible = True
                sfBreed.Text = sAction + " Breed"
                Call common.pr_PopulateXCombo(cmbAnimal, "tblspecies", "")
                Call common.pr_PopulateXCombo(cmbCategory, "tblbillcategory", "")

                If pAction = "Add" Then
                    If pString1 <> "" Then Call common.pr_set_combo_description(cmbAnimal, pString1, -9)
                Else
                    ' This is an inner join, so the breed's species and bill category must both
                    ' exist for a row to come back. The combos are then matched by description
                    ' rather than by number.
                    sSQL = "select tblbreed.*, spec_desc,billcat_desc from tblbreed, tblspecies, tblbillcategory where breed_spec_no=spec_no and breed_billcat_no=billcat_no and breed_no=" & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    txtBreed.Text = rs("breed_desc")
                    common.pr_set_combo_description(cmbAnimal, rs("spec_desc"), -9)
                    ' In Modify mode the species combo is made read-only, so an existing breed
                    ' keeps its species while its name and category can still change.
                    cmbAnimal.Properties.ReadOnly = True
                    common.pr_set_combo_description(cmbCategory, rs("billcat_desc"), -9)
                    rs.Close()
                End If

            Case "tblspecies"
                sfAnimal.Visible = True
                sfAnimal.Text = sAction + " Animal"

                ' The two alert labels take their period names from common.gRate1 and
                ' common.gRate2, so the wording follows whatever those globals hold when the form
                ' loads.
                lblAlertPeak.Text = "during " & common.gRate1 & " periods."
                lblAlertLow.Text = "during " & common.gRate2 & " periods."

                ' Only Modify mode reads the row. In Add mode the text box and the four up-down
                ' controls keep their designer defaults.
                If pAction = "Modify" Then
                    sSQL = "select * from tblspecies where spec_no=" & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    txtAnimal.Text = rs("spec_desc")
                    udMaxPlaces.Value = rs("spec_max_places")
                    udAlert.Value = rs("spec_alert")
                    udAlertPeak.Value = rs("spec_alert_peak")
                    udALertLow.Value = rs("spec_alert_low")
                    rs.Close()
                End If

            Case "tblbillcategory"
                sfCategory.Visible = True
                sfCategory.Text = sAction + " Category"
                ' sfCategory is shared by several single-text tables, and each branch sets its own
                ' MaxLength. This branch sets 35 and keeps the designer caption of lblCategory2.
                txtCategory.Properties.MaxLength = 35

                If pAction = "Modify" Then
                    sSQL = "select * from tblbillcategory where billcat_no=" & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    txtCategory.Text = rs("billcat_desc")
                    rs.Close()
                End If

            ' The Word, RTF, email template and custom report branches all store their screens as
            ' a string of characters in a locations column. Each list item's comboPair.Value is
            ' turned into a character with Chr, and the item is checked when that character occurs
            ' anywhere in the string. For example, an item whose Value is 65 gives "A", so a
            ' stored string "AC" checks it. In Add mode sLocations stays empty, InStr returns 0
            ' for every item and nothing is checked.
            Case "tblmsword"
                Dim sLocations As String = ""

                sfMSWord.Visible = True
                sfMSWord.Text = sAction + " MS Word Report"

                If pAction = "Modify" Then
                    sSQL = "select * from tblmsword where msw_no=" & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    txtMswName.Text = rs("msw_name")
                    txtMswDesc.Text = rs("msw_desc")
                    txtMswPath.Text = rs("msw_path")
                    sLocations = rs("msw_locations")
                    rs.Close()
                End If

                ' The list must be filled before the check loop runs. The three Boolean arguments
                ' differ for each report kind: this call passes False, False, False, the RTF
                ' branch passes True, False, False, the template branch passes False, False, True
                ' and the custom branch passes False, True, False.
                Call reports.pr_load_report_locations(lstMSWScreens, False, False, False)

                ' This loop relies on every list item holding a common.comboPair; any other item
                ' type makes the CType conversion fail.
                For j As Integer = 0 To lstMSWScreens.Items.Count - 1
                    If InStr(sLocations, Chr(CType(lstMSWScreens.Items(j).Value, common.comboPair).Value)) > 0 Then lstMSWScreens.Items(j).CheckState = CheckState.Checked
                Next j

            ' Same pattern as the Word branch, using the rtf_ columns and a different first flag
            ' for the location list.
            Case "tblrtf"
                Dim sLocations As String = ""

                sfRTF.Visible = True
                sfRTF.Text = sAction + " RTF Report"

                If pAction = "Modify" Then
                    sSQL = "select * from tblrtf where rtf_no=" & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    txtRTFName.Text = rs("rtf_name")
                    txtRTFDesc.Text = rs("rtf_desc")
                    txtRTFPath.Text = rs("rtf_path")
                    sLocations = rs("rtf_locations")
                    rs.Close()
                End If

                Call reports.pr_load_report_locations(lstRTFScreens, True, False, False)

                For j As Integer = 0 To lstRTFScreens.Items.Count - 1
                    If InStr(sLocations, Chr(CType(lstRTFScreens.Items(j).Value, common.comboPair).Value)) > 0 Then lstRTFScreens.Items(j).CheckState = CheckState.Checked
                Next j

            ' Same pattern again for email templates, which have no file path field and use the
            ' last flag of the location loader.
            Case "tblemailtemplate"
                Dim sLocations As String = ""

                sfTemplate.Visible = True
                sfTemplate.Text = sAction + " Email Template"

                If pAction = "Modify" Then
                    sSQL = "select * from tblemailtemplate where et_no=" & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    txtTemplateName.Text = rs("et_name")
                    txtTemplateDesc.Text = rs("et_desc")
                    sLocations = rs("et_locations")
                    rs.Close()
                End If

                Call reports.pr_load_report_locations(lstTemplateScreens, False, False, True)

                For j As Integer = 0 To lstTemplateScreens.Items.Count - 1
                    If InStr(sLocations, Chr(CType(lstTemplateScreens.Items(j).Value, common.comboPair).Value)) > 0 Then lstTemplateScreens.Items(j).CheckState = CheckState.Checked
                Next j

            ' Status defaults to the first item in both modes. Add disables the security button
            ' and sets the timeout to 0. Modify overwrites both from the row.
            Case "tbluser"
                sfUser.Visible = True
                sfUser.Text = sAction + " User"
                cmbStatus.SelectedIndex = 0

                If pAction = "Add" Then
                    btnSecurity.Enabled = False
                    udTimeout.Value = 0
                Else
                    sSQL = "select * from tbluser where u_no=" & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    txtInitials.Text = rs("u_init")
                    txtName.Text = rs("u_name")
                    ' The stored password is trimmed before preferences.fn_decode_password, so
                    ' trailing padding in the column does not reach the decoder.
                    txtPassword.Text = preferences.fn_decode_password(Trim(rs("u_password")))
                    ' Only a u_state that is blank after trimming shows "OK". Any other stored
                    ' value, whatever it is, shows "Inactive".
                    cmbStatus.Text = IIf(Trim(rs("u_state")) = "", "OK", "Inactive")
                    udTimeout.Value = rs("u_timeout")
                    rs.Close()
                End If

            ' Weight limits reuse the category panel with a new label. xx holds the label's right
            ' edge before the text changes, and Left is then moved back by the new width so the
            ' right edge stays put when the label resizes to its text. For example, Left 100 and
            ' Width 60 give xx 160. If the new text widens the label to 80, Left becomes 80 and
            ' the edge stays at 160.
            Case "tblweight"
                sfCategory.Visible = True
                Dim xx As Integer = lblCategory2.Left + lblCategory2.Width
                lblCategory2.Text = " Weight Limit"
                lblCategory2.Left = xx - lblCategory2.Width
                sfCategory.Text = sAction + " Weight Limit"

                If pAction = "Modify" Then
                    sSQL = "select * from tblweight where weight_no=" & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    ' weight_max is assigned straight into Text, so the number is converted to its
                    ' string form by the usual VB conversion.
                    txtCategory.Text = rs("weight_max")
                    rs.Close()
                End If

            ' Run sizes reuse the category panel with a 12 character limit and the same
            ' right-aligned relabelling as the weight branch.
            Case "tblrunsize"
                sfCategory.Visible = True
                txtCategory.Properties.MaxLength = 12
                Dim xx As Integer = lblCategory2.Left + lblCategory2.Width
                lblCategory2.Text = " Run Size"
                lblCategory2.Left = xx - lblCategory2.Width
                sfCategory.Text = sAction + " Run Size"

                If pAction = "Modify" Then
                    sSQL = "select * from tblrunsize where rs_no=" & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    txtCategory.Text = rs("rs_desc")
                    rs.Close()
                End If

            ' Runs need three sources before any value can be set: the species checklist (number
            ' and description pairs sorted by description), the run size and run type combos, and
            ' the run group combo.
            Case "tblrun"
                sfRun.Visible = True
                sfRun.Text = sAction + " Run"
                lstSpecies.Items.Clear()
                rs = common.fn_select("select * from tblspecies order by spec_desc")
                While rs.Read
                    lstSpecies.Items.Add(New common.comboPair(rs("spec_no"), rs("spec_desc")))
                End While
                rs.Close()
                Call common.pr_PopulateXCombo(cmbRunSize, "tblrunsize", "")
                Call common.pr_PopulateXCombo(cmbRunType, "tblruntype", "")
                cmbRunGroup.Properties.Items.Clear()
                ' The group list is built from the distinct run_group values already stored in
                ' tblrun, sorted by that single column.
                rs = common.fn_select("select distinct run_group from tblrun order by 1")
                While rs.Read
                    cmbRunGroup.Properties.Items.Add(rs(0))
                End While
                rs.Close()
                ' When no runs exist yet, one empty entry is added so the group combo is never
                ' empty.
                If cmbRunGroup.Properties.Items.Count = 0 Then cmbRunGroup.Properties.Items.Add("")

                If pAction = "Modify" Then
                    ' Inner join with run size and run type, so a run whose size or type row is
                    ' missing returns no row.
                    sSQL = "select tblrun.*, rs_desc, rt_desc from tblrun, tblrunsize, tblruntype where run_no=" & pKey & " and rs_no=run_rs_no and run_rt_no=rt_no "
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    txtRunCode.Text = rs("run_code")
                    common.pr_set_combo_description(cmbRunSize, rs("rs_desc"), -9)
                    common.pr_set_combo_description(cmbRunType, rs("rt_desc"), -9)
                    Dim vRunGroup As String = rs("run_group")
                    ' The stored group is selected by its first exact match. If no item matches,
                    ' SelectedIndex keeps its earlier value.
                    For i = 0 To cmbRunGroup.Properties.Items.Count - 1
                        If vRunGroup = cmbRunGroup.Properties.Items(i) Then
                            cmbRunGroup.SelectedIndex = i
                            Exit For
                        End If
                    Next
                    udRunMaxNo.Value = rs("run_max_no")
                    ' Only a stored "Y" ticks the inactive and online boxes; any other value
                    ' clears them.
                    If rs("run_inactive") = "Y" Then
                        chkRunInactive.Checked = True
                    Else
                        chkRunInactive.Checked = False
                    End If
                    If rs("run_online") = "Y" Then
                        chkOnline.Checked = True
                    Else
                        chkOnline.Checked = False
                    End If
                    rs.Close()

                    ' Linked species are matched to the checklist by description, not by number.
                    ' Each checklist item with that description is ticked, so two species with the
                    ' same description would both be ticked.
                    rs = common.fn_select("select spec_desc from tblrunspec, tblspecies where rsp_spec_no=spec_no and rsp_run_no=" & pKey)
                    While rs.Read
                        For i = 0 To lstSpecies.Items.Count - 1
                            If CType(lstSpecies.Items(i).Value, common.comboPair).Description = rs("spec_desc") Then
                                lstSpecies.SetItemChecked(i, True)
                            End If
                        Next
                    End While
                    rs.Close()
                Else
                    ' A new run starts with a maximum of 1 rather than the control's own default.
                    udRunMaxNo.Value = 1
                End If

            Case "tblcolour"
                sfColour.Visible = True
                sfColour.Text = sAction + " Colour"

                If pAction = "Modify" Then
                    sSQL = "select * from tblcolour where col_no = " & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    txtColour.Text = rs("col_desc")
                    rs.Close()
                End If

            ' Closed dates are chosen against a list of runs that leaves out run number -1. The
            ' first run is selected when the list has any items, and both dates start at today in
            ' either mode.
            Case "tblrunclosed"
                sfRunClosed.Visible = True
                sfRunClosed.Text = sAction + " Run Closed Dates"

                Call common.pr_PopulateXCombo(cmbRunCode, "tblrun", " where run_no <> -1 ")
                If cmbRunCode.Properties.Items.Count > 0 Then cmbRunCode.SelectedIndex = 0
                dtpClosedFrom.DateTime = Today
                dtpClosedTo.DateTime = Today
                If pAction = "Modify" Then
                    sSQL = "select * from tblrunclosed where rc_no = " & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    ' Unlike most branches, the run is selected by its stored number (rc_run_no)
                    ' through pr_set_combo_value rather than by description.
                    common.pr_set_combo_value(cmbRunCode, rs("rc_run_no"), -9)
                    dtpClosedFrom.DateTime = rs("rc_start_date")
                    dtpClosedTo.DateTime = rs("rc_end_date")
                    rs.Close()
                End If

            Case "tblruntype"
                sfRunType.Visible = True
                sfRunType.Text = sAction + " Run Type"

                If pAction = "Modify" Then
                    sSQL = "select * from tblruntype where rt_no = " & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    txtRunType.Text = rs("rt_desc")
                    rs.Close()
                End If

            ' The title is also kept in sCurrTitle, so the form holds the value as it was read
            ' next to whatever the user types.
            Case "tbltitle"
                sfTitle.Visible = True
                sfTitle.Text = sAction + " Title"

                If pAction = "Modify" Then
                    sSQL = "select * from tbltitle where title_no = " & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    txtTitle.Text = rs("Title")
                    sCurrTitle = rs("Title")
                    rs.Close()
                End If

            ' The species combo is filled in both modes, but a value is chosen only in Modify
            ' mode.
            Case "tblinnoculation"
                sfInnoculation.Visible = True
                sfInnoculation.Text = sAction + " Inoculation"

                Call common.pr_PopulateXCombo(cmbInocAnimal, "tblspecies", "")

                If pAction = "Modify" Then
                    ' A left join, so an inoculation with no matching species still returns its
                    ' row. An inn_spec_no of -1 then leaves the species combo unselected.
                    sSQL = "select * from tblinnoculation left join tblspecies on tblinnoculation.inn_spec_no=tblspecies.spec_no where inn_no=" & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    txtInnDesc.Text = rs("inn_desc")
                    udInnDuration.Value = rs("inn_duration_months")
                    If rs("inn_spec_no") <> -1 Then common.pr_set_combo_description(cmbInocAnimal, rs("spec_desc"), -9)
                    If rs("inn_mandatory") = "Y" Then
                        chkMandatory.Checked = True
                    Else
                        chkMandatory.Checked = False
                    End If
                    rs.Close()
                Else
                    ' A new inoculation starts with a duration of 12.
                    udInnDuration.Value = 12
                End If

            Case "tblvatrate"
                sfVat.Visible = True
                sfVat.Text = sAction + " Sales Tax Rate"

                If pAction = "Modify" Then
                    sSQL = "select * from tblvatrate where vat_no=" & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    txtVatCode.Text = rs("vat_code")
                    txtVatDesc.Text = rs("vat_desc")
                    txtVatPercentage.Text = rs("vat_percentage")
                    rs.Close()
                Else
                    ' A new rate shows 0 in the "n" number format, for example "0.00" under a
                    ' culture with two number decimals.
                    txtVatPercentage.Text = String.Format("{0:n}", 0)
                End If

            ' In Add mode a non-empty pString1 is written straight into the combo's Text. The
            ' breed branch instead selects by description through the common helper.
            Case "tblfeed"
                sfFeed.Visible = True
                sfFeed.Text = sAction + " Feed Type"
                Call common.pr_PopulateXCombo(cmbFeedAnimal, "tblspecies", "")

                If pAction = "Add" And pString1 <> "" Then cmbFeedAnimal.Text = pString1

                If pAction = "Modify" Then
                    ' Inner join on species, so a feed type whose species row is missing returns
                    ' no row.
                    sSQL = "select tblfeed.*, spec_desc from tblfeed, tblspecies where fd_no=" & pKey & " and fd_spec_no = spec_no"
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    txtFeedType.Text = rs("fd_feedtype")
                    common.pr_set_combo_description(cmbFeedAnimal, rs("spec_desc"), -9)
                    rs.Close()
                End If

            Case "tblpaymentref"
                sfPayRef.Visible = True
                sfPayRef.Text = sAction + " Payment Ref."

                If pAction = "Modify" Then
                    sSQL = "select * from tblpaymentref where pr_no = " & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    txtPayRefText.Text = rs("pr_desc")
                    rs.Close()
                End If

            ' Payment types reuse the category panel with a 30 character limit. sOrigPayType keeps
            ' the description as read, so the form holds the name before any edit.
            Case "tblpaymenttype"
                sfCategory.Visible = True
                sfCategory.Text = sAction + " Payment Type"
                txtCategory.Properties.MaxLength = 30
                Dim xx As Integer = lblCategory2.Left + lblCategory2.Width
                lblCategory2.Text = " Payment Type"
                lblCategory2.Left = xx - lblCategory2.Width

                If pAction = "Modify" Then
                    sSQL = "select * from tblpaymenttype where pt_no=" & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    txtCategory.Text = rs("pt_desc")
                    sOrigPayType = rs("pt_desc")
                    rs.Close()
                End If

            Case "tblsource"
                sfSource.Visible = True
                sfSource.Text = sAction + " Source (how customer found us)"

                If pAction = "Modify" Then
                    sSQL = "select * from tblsource where src_no = " & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    txtSrcDesc.Text = rs("src_desc")
                    ' sCurrSource is copied from the text box after it is filled, so it holds the
                    ' stored description.
                    sCurrSource = txtSrcDesc.Text
                    rs.Close()
                End If

            Case "tblpickup"
                sfPickup.Visible = True
                sfPickup.Text = sAction + " Pickup/Dropoff Zone"

                If pAction = "Modify" Then
                    sSQL = "select * from tblpickup where pickup_no = " & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    txtZoneCode.Text = rs("pickup_zonecode")
                    txtRate.Text = rs("pickup_rate")
                    ' The zone code as read is kept in sCurrZoneCode before the user can change
                    ' it.
                    sCurrZoneCode = txtZoneCode.Text
                    If rs("pickup_inactive") = "Y" Then
                        chkZoneInactive.Checked = True
                    Else
                        chkZoneInactive.Checked = False
                    End If
                    ' A rate type of "B" shows "per Booking". Every other stored value, including
                    ' blank, shows "per Pet".
                    If rs("pickup_ratetype") = "B" Then
                        cmbRateType.Text = "per Booking"
                    Else
                        cmbRateType.Text = "per Pet"
                    End If
                    rs.Close()
                End If

            ' Pickup statuses reuse the category panel with a 50 character limit and their own
            ' label.
            Case "tblpickupstatus"
                sfCategory.Visible = True
                txtCategory.Properties.MaxLength = 50
                Dim xx As Integer = lblCategory2.Left + lblCategory2.Width
                lblCategory2.Text = " Status/Description"
                lblCategory2.Left = xx - lblCategory2.Width
                sfCategory.Text = sAction + " Status/Description"

                If pAction = "Modify" Then
                    sSQL = "select * from tblpickupstatus where ps_no=" & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    txtCategory.Text = rs("ps_status")
                    rs.Close()
                End If

            Case "tbltraining"
                sfTraining.Visible = True
                sfTraining.Text = sAction + " Training Course"

                If pAction = "Modify" Then
                    sSQL = "select * from tbltraining where tr_no = " & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    txtCourse.Text = rs("tr_name")
                    udDuration.Value = rs("tr_duration")
                    udPlaces.Value = rs("tr_places")
                    rs.Close()
                End If

            Case "tbllocation"
                sfLocation.Visible = True
                sfLocation.Text = sAction + " Event Location"

                If pAction = "Modify" Then
                    sSQL = "select * from tbllocation where loc_no = " & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    txtLocName.Text = rs("loc_name")
                    rs.Close()
                End If

            ' The day combo is rebuilt from common's seven weekday functions in Monday-first
            ' order. In Modify mode the stored club_day is put into Text, so it must match one of
            ' those strings exactly to show as a list choice.
            Case "tblclub"
                sfClub.Visible = True
                sfClub.Text = sAction + " Club"

                cmbClubDay.Properties.Items.Clear()
                cmbClubDay.Properties.Items.Add(common.fn_monday)
                cmbClubDay.Properties.Items.Add(common.fn_tuesday)
                cmbClubDay.Properties.Items.Add(common.fn_wednesday)
                cmbClubDay.Properties.Items.Add(common.fn_thursday)
                cmbClubDay.Properties.Items.Add(common.fn_friday)
                cmbClubDay.Properties.Items.Add(common.fn_saturday)
                cmbClubDay.Properties.Items.Add(common.fn_sunday)

                If pAction = "Modify" Then
                    sSQL = "select * from tblclub where club_no = " & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    txtClubName.Text = rs("club_name")
                    cmbClubDay.Text = rs("club_day")
                    ' club_time passes through CDate before reaching the time editor, so a stored
                    ' time string becomes a DateTime value.
                    dtpClubTime.EditValue = CDate(rs("club_time"))
                    udClubPlaces.Value = rs("club_places")
                    rs.Close()
                Else
                    ' A new club defaults to the first day in the list, a time of midnight and 0
                    ' places.
                    cmbClubDay.SelectedIndex = 0
                    dtpClubTime.EditValue = CDate("00:00")
                    udClubPlaces.Value = 0
                End If

            ' The day combo and inactive box are reset before the Modify read, so Add mode starts
            ' on the first weekday with the box cleared.
            Case "tblresource"
                sfResource.Visible = True

                cmbResDay.Properties.Items.Clear()
                cmbResDay.Properties.Items.Add(common.fn_monday)
                cmbResDay.Properties.Items.Add(common.fn_tuesday)
                cmbResDay.Properties.Items.Add(common.fn_wednesday)
                cmbResDay.Properties.Items.Add(common.fn_thursday)
                cmbResDay.Properties.Items.Add(common.fn_friday)
                cmbResDay.Properties.Items.Add(common.fn_saturday)
                cmbResDay.Properties.Items.Add(common.fn_sunday)
                cmbResDay.SelectedIndex = 0
                chkResInactive.Checked = False

                If pAction = "Modify" Then
                    sSQL = "select * from tblresource where res_no = " & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    txtResourceName.Text = rs("res_desc")
                    dtpStartTime.EditValue = CDate(rs("res_start_time"))
                    dtpEndTime.EditValue = CDate(rs("res_end_time"))
                    udResPlaces.Value = rs("res_max")
                    ' There is no Exit For, so if two items equal the stored day the last one
                    ' stays selected.
                    For i = 0 To cmbResDay.Properties.Items.Count - 1
                        If rs("res_day") = cmbResDay.Properties.Items(i) Then cmbResDay.SelectedIndex = i
                    Next
                    ' In Modify mode pString1 is replaced by the stored res_bk_type. The caption
                    ' logic below therefore follows the saved type, while in Add mode it follows
                    ' the caller's pString1.
                    pString1 = rs("res_bk_type")
                    If rs("res_inactive") = "Y" Then chkResInactive.Checked = True
                    rs.Close()
                Else
                    ' A new resource defaults to 09:00 to 17:00 with 0 places.
                    dtpStartTime.EditValue = CDate("09:00")
                    dtpEndTime.EditValue = CDate("17:00")
                    udResPlaces.Value = 0
                End If

                ' For types "H", "W", "G" and "P" the caption and label are set, and the places
                ' and day controls are hidden. For any other value the caption is not set here,
                ' and the places and day fields stay visible.
                If pString1 = "H" Then
                    sfResource.Text = sAction + " Pool/User"
                    lblResource.Text = "Pool / User"
                    lblResPlaces.Visible = False
                    udResPlaces.Visible = False
                    cmbResDay.Visible = False
                    lblResDay.Visible = False
                ElseIf pString1 = "W" Then
                    sfResource.Text = sAction + " Walker"
                    lblResource.Text = "Walker"
                    lblResPlaces.Visible = False
                    udResPlaces.Visible = False
                    cmbResDay.Visible = False
                    lblResDay.Visible = False
                ElseIf pString1 = "G" Then
                    sfResource.Text = sAction + " Groomer"
                    lblResource.Text = "Groomer"
                    lblResPlaces.Visible = False
                    udResPlaces.Visible = False
                    cmbResDay.Visible = False
                    lblResDay.Visible = False
                ElseIf pString1 = "P" Then
                    sfResource.Text = sAction + " Resource"
                    lblResource.Text = "Resource"
                    lblResPlaces.Visible = False
                    udResPlaces.Visible = False
                    cmbResDay.Visible = False
                    lblResDay.Visible = False
                End If

            ' The booking type combo gets eight names in a fixed order, matching the letter codes
            ' decoded below.
            Case "tblsms"
                sfSMS.Visible = True
                sfSMS.Text = sAction + " SMS Text"

                cmbBookingTypeSMS.Properties.Items.Clear()
                cmbBookingTypeSMS.Properties.Items.Add("Boarding")
                cmbBookingTypeSMS.Properties.Items.Add("Grooming")
                cmbBookingTypeSMS.Properties.Items.Add("Hydrotherapy")
                cmbBookingTypeSMS.Properties.Items.Add("Walking")
                cmbBookingTypeSMS.Properties.Items.Add("Training")
                cmbBookingTypeSMS.Properties.Items.Add("Day Camp")
                cmbBookingTypeSMS.Properties.Items.Add("Clubs")
                cmbBookingTypeSMS.Properties.Items.Add("Events")

                If pAction = "Modify" Then
                    sSQL = "select * from tblsms where sms_no = " & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    txtSMSCode.Text = rs("sms_code")
                    txtSMSText.Text = rs("sms_text")
                    ' A non-empty trigger code turns automatic sending on and loads the day count.
                    ' The codes "bs", "be", "as", "ae" and "ac" select items 0 to 4 of
                    ' cmbAutoSend; any other code leaves that combo as it was.
                    If rs("sms_auto_trigger") <> "" Then
                        chkAutoSMS.Checked = True
                        spinAutoDays.Value = rs("sms_auto_days")
                        Select Case rs("sms_auto_trigger")
                            Case "bs" : cmbAutoSend.SelectedIndex = 0
                            Case "be" : cmbAutoSend.SelectedIndex = 1
                            Case "as" : cmbAutoSend.SelectedIndex = 2
                            Case "ae" : cmbAutoSend.SelectedIndex = 3
                            Case "ac" : cmbAutoSend.SelectedIndex = 4
                            Case Else
                        End Select
                    End If
                    ' Booking letters map to names: B Boarding, G Grooming, H Hydrotherapy, W
                    ' Walking, T Training, P Day Camp, C Clubs, E Events. An unknown letter leaves
                    ' the combo unset. The service branch uses the same mapping.
                    Select Case rs("sms_bk_type")
                        Case "B" : cmbBookingTypeSMS.Text = "Boarding"
                        Case "G" : cmbBookingTypeSMS.Text = "Grooming"
                        Case "H" : cmbBookingTypeSMS.Text = "Hydrotherapy"
                        Case "W" : cmbBookingTypeSMS.Text = "Walking"
                        Case "T" : cmbBookingTypeSMS.Text = "Training"
                        Case "P" : cmbBookingTypeSMS.Text = "Day Camp"
                        Case "C" : cmbBookingTypeSMS.Text = "Clubs"
                        Case "E" : cmbBookingTypeSMS.Text = "Events"
                        Case Else
                    End Select
                    rs.Close()
                Else
                    ' Add mode clears both fields explicitly instead of relying on designer text.
                    txtSMSCode.Text = ""
                    txtSMSText.Text = ""
                End If

            Case "tblcomments"
                sfComments.Visible = True
                sfComments.Text = sAction + " Daily Notes Text"

                If pAction = "Modify" Then
                    sSQL = "select * from tblcomments where comm_no = " & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    txtCommentsCode.Text = rs("comm_code")
                    txtCommentsText.Text = rs("comm_text")
                    rs.Close()
                Else
                    txtCommentsCode.Text = ""
                    txtCommentsText.Text = ""
                End If

            Case "tbltranslate"
                sfTranslate.Visible = True
                sfTranslate.Text = sAction + " Report Text Translation"

                If pAction = "Modify" Then
                    sSQL = "select * from tbltranslate where trans_no = " & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    txtTransFrom.Text = rs("trans_from")
                    txtTransTo.Text = rs("trans_to")
                    ' SelectedItem is set to the stored trans_match value, so a choice shows only
                    ' if that value equals one of cmbMatch's items. Add mode takes the first item.
                    cmbMatch.SelectedItem = rs("trans_match")
                    rs.Close()
                Else
                    txtTransFrom.Text = ""
                    txtTransTo.Text = ""
                    cmbMatch.SelectedIndex = 0
                End If

            ' Custom reports read their screens from custom_locations2 and use the same character
            ' match as the other report branches.
            Case "tblcustom"
                sfCustom.Visible = True
                sfCustom.Text = sAction + " Custom Report"
                Dim sLocations As String = ""

                If pAction = "Modify" Then
                    sSQL = "select * from tblcustom where custom_no = " & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    txtCustomCode.Text = rs("custom_code")
                    txtCustomName.Text = rs("custom_name")
                    sLocations = rs("custom_locations2")
                    rs.Close()
                End If

                Call reports.pr_load_report_locations(lstScreens, False, True, False)

                For j As Integer = 0 To lstScreens.Items.Count - 1
                    If InStr(sLocations, Chr(CType(lstScreens.Items(j).Value, common.comboPair).Value)) > 0 Then lstScreens.Items(j).CheckState = CheckState.Checked
                Next j

            Case "tblextra"
                ' dVAT is reset to 0 before any tax setup. When gPrefs(1) is "Y", the first tax
                ' combo is set up. The second is set up only when gPrefs(5) is non-empty and is
                ' cleared otherwise. When gPrefs(1) is not "Y", both are cleared.
                dVAT = 0
                If preferences.gPrefs(1) = "Y" Then
                    pr_set_tax(cmbExVat, lblExVatRate, lblExTaxName)
                    If preferences.gPrefs(5) = "" Then
                        pr_clear_tax(cmbExVat2)
                    Else
                        pr_set_tax(cmbExVat2, lblExVat2Rate, lblExTaxName2)
                    End If
                Else
                    pr_clear_tax(cmbExVat)
                    pr_clear_tax(cmbExVat2)
                End If
                ' The net or gross note is shown only when gPrefs(1) is "Y". gPrefs(3) equal to
                ' "net" gives the excludes wording; any other value gives the includes wording.
                If preferences.gPrefs(1) = "Y" Then
                    If preferences.gPrefs(3) = "net" Then
                        lblVat.Text = "(amount excludes tax)"
                    Else
                        lblVat.Text = "(amount includes tax)"
                    End If
                    lblVat.Visible = True
                End If

                sfExtra.Visible = True
                sfExtra.Text = sAction + " Extra (Invoice Item)"

                If pAction = "Modify" Then
                    sSQL = "select * from tblextra where ex_no=" & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    txtExtraDesc.Text = rs("ex_desc")
                    txtExtraNetAmt.Text = rs("ex_net_amt")
                    ' Null percentages become 0, and both rates are shown with three decimals. For
                    ' example, 17.5 shows as "17.500" and a null shows as "0.000".
                    cmbExVat.Text = String.Format("{0:f3}", IIf(IsDBNull(rs("ex_vat_percentage")), 0, rs("ex_vat_percentage")))
                    cmbExVat2.Text = String.Format("{0:f3}", IIf(IsDBNull(rs("ex_vat2_percentage")), 0, rs("ex_vat2_percentage")))
                    rs.Close()
                End If

            Case "tblservice"
                ' The service branch sets up tax the same way as the extra branch, but on the
                ' service panel's own combos and labels.
                dVAT = 0
                If preferences.gPrefs(1) = "Y" Then
                    pr_set_tax(cmbVat, lblVatRate, lblTaxName)
                    If preferences.gPrefs(5) = "" Then
                        pr_clear_tax(cmbVat2)
                    Else
                        pr_set_tax(cmbVat2, lblVat2Rate, lblTaxName2)
                    End If
                Else
                    pr_clear_tax(cmbVat)
                    pr_clear_tax(cmbVat2)
                End If

                sfService.Visible = True
                sfService.Text = sAction + " Service"

                cmbBookingType.Properties.Items.Clear()
                cmbBookingType.Properties.Items.Add("Boarding")
                cmbBookingType.Properties.Items.Add("Grooming")
                cmbBookingType.Properties.Items.Add("Hydrotherapy")
                cmbBookingType.Properties.Items.Add("Walking")
                cmbBookingType.Properties.Items.Add("Training")
                cmbBookingType.Properties.Items.Add("Day Camp")
                cmbBookingType.Properties.Items.Add("Clubs")
                cmbBookingType.Properties.Items.Add("Events")

                ' Billing names map to stored letters: B Breed, C Category, R Run Size, A Animal,
                ' W Weight. An unknown letter leaves the combo unset.
                cmbBillingType.Properties.Items.Clear()
                cmbBillingType.Properties.Items.Add("Breed")
                cmbBillingType.Properties.Items.Add("Category")
                cmbBillingType.Properties.Items.Add("Run Size")
                cmbBillingType.Properties.Items.Add("Animal")
                cmbBillingType.Properties.Items.Add("Weight")

                If pAction = "Modify" Then
                    sSQL = "select * from tblservice where srv_no=" & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    txtSrvCode.Text = rs("srv_code")
                    txtSrvDesc.Text = rs("srv_desc")
                    If rs("srv_inactive") = "Y" Then
                        chkInactive.Checked = True
                    Else
                        chkInactive.Checked = False
                    End If

                    Select Case rs("srv_bk_type")
                        Case "B" : cmbBookingType.Text = "Boarding"
                        Case "G" : cmbBookingType.Text = "Grooming"
                        Case "H" : cmbBookingType.Text = "Hydrotherapy"
                        Case "W" : cmbBookingType.Text = "Walking"
                        Case "T" : cmbBookingType.Text = "Training"
                        Case "P" : cmbBookingType.Text = "Day Camp"
                        Case "C" : cmbBookingType.Text = "Clubs"
                        Case "E" : cmbBookingType.Text = "Events"
                        Case Else
                    End Select
                    Select Case rs("srv_bill_type")
                        Case "B" : cmbBillingType.Text = "Breed"
                        Case "C" : cmbBillingType.Text = "Category"
                        Case "R" : cmbBillingType.Text = "Run Size"
                        Case "A" : cmbBillingType.Text = "Animal"
                        Case "W" : cmbBillingType.Text = "Weight"
                        Case Else
                    End Select

                    ' A null srv_system counts the same as a value other than "Y". In both cases
                    ' the code stays editable and gets focus.
                    If Not IsDBNull(rs("srv_system")) Then
                        ' For a system service the code is locked and focus goes to the
                        ' description. For the codes PICKUP and DROPOFF, the booking and billing
                        ' combos are also disabled and blanked, which overrides the values just
                        ' set from the row.
                        If rs("srv_system") = "Y" Then
                            lblSystem.Visible = True
                            txtSrvCode.Enabled = False
                            If txtSrvCode.Text = "PICKUP" Or txtSrvCode.Text = "DROPOFF" Then
                                cmbBookingType.Enabled = False
                                cmbBillingType.Enabled = False
                                cmbBookingType.Text = ""
                                cmbBillingType.Text = ""
                            End If
                            txtSrvDesc.Focus()
                        Else
                            lblSystem.Visible = False
                            txtSrvCode.Enabled = True
                            txtSrvCode.Focus()
                        End If
                    Else
                        lblSystem.Visible = False
                        txtSrvCode.Enabled = True
                        txtSrvCode.Focus()
                    End If

                    ' Service tax rates are formatted like the extra branch: nulls become 0 and
                    ' three decimals are shown.
                    cmbVat.Text = String.Format("{0:f3}", IIf(IsDBNull(rs("srv_vat_percentage")), 0, rs("srv_vat_percentage")))
                    cmbVat2.Text = String.Format("{0:f3}", IIf(IsDBNull(rs("srv_vat2_percentage")), 0, rs("srv_vat2_percentage")))
                    rs.Close()
                End If

            Case "tblsurcharge"
                sfSurcharge.Visible = True
                ' Surcharges set the window caption itself rather than the panel caption, and
                ' inifile.pr_version is then called on the form. Numbers default to 0 and the
                ' description to blank.
                Me.Text = sAction + " Surcharge"
                inifile.pr_version(Me)
                sfSurcharge.Text = "Payment Surcharge"
                txtSurPercent.EditValue = 0.0
                txtSurAmount.EditValue = 0.0
                txtSurDesc.Text = ""
                Call common.pr_PopulateXCombo(cmbSurPayType, "tblpaymenttype", "")

                If pAction = "Modify" Then
                    sSQL = "select * from tblsurcharge where sur_no=" & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    ' sur_pay_type is matched against payment type descriptions, so the surcharge
                    ' stores the type by its description rather than by number.
                    common.pr_set_combo_description(cmbSurPayType, rs("sur_pay_type"), -9)
                    txtSurPercent.EditValue = rs("sur_percentage")
                    txtSurAmount.EditValue = rs("sur_amount")
                    txtSurDesc.Text = rs("sur_desc")
                    ' Only "A" selects "Amount"; every other stored type selects "Percent".
                    If rs("sur_type") = "A" Then
                        RadioGroup1.EditValue = "Amount"
                    Else
                        RadioGroup1.EditValue = "Percent"
                    End If
                    rs.Close()
                End If

            Case "tblpayment"
                ' Payments also set the window caption and call inifile.pr_version. The surcharge
                ' controls are hidden, and the customer comes from pCustNo.
                sfPayment.Visible = True
                Me.Text = sAction + " Payment"
                inifile.pr_version(Me)
                sfPayment.Text = "Payment Details"
                Dim sPayType As String
                Dim sAddress As String

                lblSurcharge.Visible = False
                cmbSurcharge.Visible = False

                Call common.pr_PopulateXCombo(cmbPayRef, "tblpaymentref", "")
                Call common.pr_PopulateXCombo(cmbPayType, "tblpaymenttype", "")

                iCustNo = pCustNo
                dtpPmt.DateTime = Today

                rs = common.fn_select("select * from tblcustomer where cust_no=" & iCustNo)
                rs.Read()
                ' The address block starts with the title and a space. Forename and surname are
                ' each added with a trailing space only when they are non-empty. A line break and
                ' the lines from common.fn_address_screen follow; that helper is called while the
                ' reader is still open because it takes rs.
                sAddress = rs("cust_title") & " "
                If rs("cust_forename") <> "" Then sAddress = sAddress & rs("cust_forename") & " "
                If rs("cust_surname") <> "" Then sAddress = sAddress & rs("cust_surname") & " "
                Dim sAddressLines As String = common.fn_address_screen(rs)
                sAddress = sAddress & vbCrLf & sAddressLines
                rs.Close()
                memoAddress.Text = sAddress

                If pAction = "Add" Then
                    ' In Add mode the amount comes from pAmountToPay. The pay type comes from
                    ' gPrefs(119) when that is non-empty. The booking numbers and amounts are
                    ' copied into vBkNo and vAmounts, and at least one booking number is expected.
                    txtPmtAmt.Text = pAmountToPay
                    If preferences.gPrefs(119) <> "" Then cmbPayType.Text = preferences.gPrefs(119)
                    vBkNo = pBkNo
                    vAmounts = pAmounts
                    ' With more than one booking, the payment options are shown and the booking
                    ' status controls are hidden. With a single booking, that booking's status is
                    ' loaded instead.
                    If vBkNo.Count > 1 Then
                        optPayment.Visible = True
                        lblBookingStatus.Visible = False
                        cmbBkStatusNew.Visible = False
                    Else
                        rs = common.fn_select("select bk_status from tblbooking where bk_no=" & vBkNo(0))
                        rs.Read()
                        cmbBkStatusNew.EditValue = rs(0)
                        ' For a status that is blank, "V" or "O", items 5, 4, 3 and 2 are removed
                        ' from the highest index down. Removing 2 first would shift the original
                        ' item 3 to index 2, and the later removals would then take the wrong
                        ' items. The combo needs at least six items here. Any other status makes
                        ' the combo read-only.
                        If rs(0) = "" Or rs(0) = "V" Or rs(0) = "O" Then
                            cmbBkStatusNew.Properties.Items.RemoveAt(5)
                            cmbBkStatusNew.Properties.Items.RemoveAt(4)
                            cmbBkStatusNew.Properties.Items.RemoveAt(3)
                            cmbBkStatusNew.Properties.Items.RemoveAt(2)
                        Else
                            cmbBkStatusNew.Properties.ReadOnly = True
                        End If
                        rs.Close()
                    End If
                    ' The deposit check runs only when a default deposit is configured. The
                    ' booking numbers are joined into a comma list for an IN clause; for example,
                    ' bookings 12 and 15 give "12,15".
                    If common.fn_default_deposit() = True Then
                        sMod = vBkNo(0)
                        For i = 1 To vBkNo.Count - 1
                            sMod = sMod & "," & CStr(vBkNo(i))
                        Next
                        sSQL = "select * from tblpayment where pay_bk_no in (" & sMod & ")"
                        rs = common.fn_select(sSQL)
                        ' A deposit is computed only when none of these bookings has a payment
                        ' yet. It is a percentage of the amount, raised to the minimum and capped
                        ' at the amount. For example, 200 at 10 percent gives 20, a minimum of 25
                        ' raises it to 25, and for an amount of 20 the cap gives 20. If any
                        ' payment exists, the deposit labels and button are left as they are.
                        If rs.Read = False Then
                            dDepositReqd = 0
                            If common.fn_default_deposit_amount <> 0 Then   'Default %
                                dDepositReqd = (txtPmtAmt.Text * common.fn_default_deposit_amount) / 100
                            End If
                            If common.fn_default_deposit_minimum <> 0 Then  'Minimum
                                If common.fn_default_deposit_minimum > dDepositReqd Then dDepositReqd = common.fn_default_deposit_minimum
                            End If
                            If dDepositReqd > txtPmtAmt.Text Then dDepositReqd = txtPmtAmt.Text   'Don't exceed total amount!
                            lblDeposit1.Text = String.Format("Need deposit {0:c}", dDepositReqd)
                            lblDeposit1.Visible = True
                            lblDeposit2.Visible = True
                            btnDeposit.Visible = True
                        End If
                        rs.Close()
                    End If
                Else
                    ' In Modify mode the amount is zeroed, then reloaded from the payment row. The
                    ' booking number comes from that row into iBkNo, and a blank pay_type leaves
                    ' the pay type combo at its default.
                    txtPmtAmt.Text = 0
                    sSQL = "select * from tblpayment where pay_no=" & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    iBkNo = rs("pay_bk_no")
                    dtpPmt.DateTime = rs("pay_date")
                    cmbPayRef.Text = rs("pay_ref")
                    txtPmtAmt.Text = rs("pay_amount")
                    sPayType = rs("pay_type")
                    rs.Close()
                    If sPayType <> "" Then cmbPayType.Text = sPayType
                    rs = common.fn_select("select bk_status from tblbooking where bk_no=" & iBkNo)
                    rs.Read()
                    cmbBkStatusNew.EditValue = rs(0)
                    ' The status combo is pruned the same way as in Add mode, items 5 to 2 from
                    ' the top down, here for the payment's own booking.
                    If rs(0) = "" Or rs(0) = "V" Or rs(0) = "O" Then
                        cmbBkStatusNew.Properties.Items.RemoveAt(5)
                        cmbBkStatusNew.Properties.Items.RemoveAt(4)
                        cmbBkStatusNew.Properties.Items.RemoveAt(3)
                        cmbBkStatusNew.Properties.Items.RemoveAt(2)
                    Else
                        cmbBkStatusNew.Properties.ReadOnly = True
                    End If
                    rs.Close()

                End If

            ' Score types reuse the category panel with a 50 character limit and a plain
            ' description label.
            Case "tblscoretype"
                sfCategory.Visible = True
                sfCategory.Text = sAction + " Pet Score Type"
                txtCategory.Properties.MaxLength = 50
                Dim xx As Integer = lblCategory2.Left + lblCategory2.Width
                lblCategory2.Text = " Description"
                lblCategory2.Left = xx - lblCategory2.Width

                If pAction = "Modify" Then
                    sSQL = "select * from tblscoretype where st_no=" & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    txtCategory.Text = rs("st_desc")
                    rs.Close()
                End If

            Case "tblscorevalue"
                sfScoreValue.Visible = True
                sfScoreValue.Text = sAction + " Pet Score Value"
                Call common.pr_PopulateXCombo(cmbScoreType, "tblscoretype", "")

                If pAction = "Modify" Then
                    ' Score values join to their score type so the type combo can be selected by
                    ' description. A value whose type row is missing returns no row.
                    sSQL = "select * from tblscorevalue, tblscoretype where st_no=sv_st_no and sv_no=" & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    txtScoreValue.Text = rs("sv_desc")
                    udScoreValue.Value = rs("sv_value")
                    common.pr_set_combo_description(cmbScoreType, rs("st_desc"), -9)
                    rs.Close()
                End If

            Case "tblscoreresult"
                sfScoreResult.Visible = True
                sfScoreResult.Text = sAction + " Pet Score Result"

                ' Score results load a description and a minimum and maximum score. This handler
                ' does not check that the minimum is at most the maximum.
                If pAction = "Modify" Then
                    sSQL = "select * from tblscoreresult where sr_no=" & pKey
                    rs = common.fn_select(sSQL)
                    rs.Read()
                    txtScoreResult.Text = rs("sr_desc")
                    udMinScoreResult.Value = rs("sr_min")
                    udMaxScoreResult.Value = rs("sr_max")
                    rs.Close()
                End If

        End Select

    End Sub

End Class
End Namespace
