' Opens and fills the pet details dialog for one customer, either as a blank new pet or as an
' existing pet. The ShowDialog overloads must be used because they set pAction, iCustNo and iPetNo
' before the Load handler runs, and Load branches on those values. Load restores saved form and
' grid layouts, sets up the custom fields and combos, then prepares empty defaults or loads the
' pet and recomputes its total score. aScoreValueKeys and aScoreValues are indexed in step with
' the items of cmbScoreType. Closing saves the layouts back through inifile and disposes the form.
Imports System.Data.OleDb
Imports System.Drawing.Bitmap
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPrinting

Namespace PA
Partial Public Class frmXPetDetails
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Used for adding a pet; iPetNo is set to -99, the same value Load uses for a new pet.
    ''' </summary>
    Public Function ShowDialog(ByVal ipAction As String, ByVal pCustNo As Integer) As System.Windows.Forms.DialogResult
        pAction = ipAction
        iCustNo = pCustNo
        iPetNo = -99
        Return MyBase.ShowDialog()
    End Function
    ''' <summary>
    ''' For "AddOnline" the third argument goes to iOnlinePet and iPetNo is not changed here; for
    ''' other actions it selects the pet to load.
    ''' </summary>
    Public Function ShowDialog(ByVal ipAction As String, ByVal pCustNo As Integer, ByVal pPetNo As Integer) As System.Windows.Forms.DialogResult
        pAction = ipAction
        iCustNo = pCustNo
        If pAction = "AddOnline" Then
            iOnlinePet = pPetNo
        Else
            iPetNo = pPetNo
        End If
        Return MyBase.ShowDialog()
    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frmXPetDetails_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The photo bitmap is disposed before the form itself is disposed, which releases the
        ' image.
        If pbPhoto.Image IsNot Nothing Then pbPhoto.Image.Dispose()

        inifile.pr_save_form(Me)
        inifile.pr_save_grid(Me, viewHistory, "")
        inifile.pr_save_grid(Me, viewInoc, "")
        inifile.pr_save_grid(Me, viewMedic, "")
        inifile.pr_save_grid(Me, viewDocs, "")
        inifile.pr_save_grid(Me, viewWeight, "")
        Me.Dispose()
    End Sub

    Private Sub frmPetDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inifile.pr_load_form(Me)
        inifile.pr_load_grid(Me, viewHistory, "")
        inifile.pr_load_grid(Me, viewInoc, "")
        inifile.pr_load_grid(Me, viewMedic, "")
        inifile.pr_load_grid(Me, viewDocs, "")
        inifile.pr_load_grid(Me, viewWeight, "")
        barStatus.Visible = True

        dtpDOB.Properties.EditValueChangedDelay = 1000

        ' Each of the nine custom slots gets its own label, text, check and date editors plus
        ' three numeric keys that rise in step from slot to slot.
        common.pr_set_custom_field(241, lblCustom1, txtCustom1, chkCustom1, dtpCustom1, 242, 259)
        common.pr_set_custom_field(243, lblCustom2, txtCustom2, chkCustom2, dtpCustom2, 244, 260)
        common.pr_set_custom_field(245, lblCustom3, txtCustom3, chkCustom3, dtpCustom3, 246, 261)
        common.pr_set_custom_field(247, lblCustom4, txtCustom4, chkCustom4, dtpCustom4, 248, 262)
        common.pr_set_custom_field(249, lblCustom5, txtCustom5, chkCustom5, dtpCustom5, 250, 263)
        common.pr_set_custom_field(251, lblCustom6, txtCustom6, chkCustom6, dtpCustom6, 252, 264)
        common.pr_set_custom_field(253, lblCustom7, txtCustom7, chkCustom7, dtpCustom7, 254, 265)
        common.pr_set_custom_field(255, lblCustom8, txtCustom8, chkCustom8, dtpCustom8, 256, 266)
        common.pr_set_custom_field(257, lblCustom9, txtCustom9, chkCustom9, dtpCustom9, 258, 267)

        viewInoc.ClearSorting()

        pr_customer(iCustNo)

        ' Only the groomer combo passes a filter ("G") and no add placeholder text.
        pr_fill_combo(cmbAnimal, "tblspecies", "<add animal>", "")
        pr_fill_combo(cmbColour, "tblcolour", "<add colour>", "")
        pr_fill_combo(cmbPins, "tblpetinsurer", "<add insurer>", "")
        pr_fill_combo(cmbVet, "tblvet", "<add vet>", "")
        pr_fill_combo(cmbGroomer, "tblresource", "", "G")

        common.pr_PopulateXCombo(cmbScoreType, "tblscoretype", "")
        ' ReDim takes an upper bound, so each array holds Count+1 entries. The loop sets one entry
        ' per score type to -1, and that value stays wherever the pet has no score of that type.
        ReDim aScoreValueKeys(cmbScoreType.Properties.Items.Count)
        ReDim aScoreValues(cmbScoreType.Properties.Items.Count)
        For i As Integer = 0 To cmbScoreType.Properties.Items.Count - 1
            aScoreValueKeys(i) = -1
            aScoreValues(i) = -1
        Next
        ' Preference 129 chooses how scores combine: "A" adds them and any other value multiplies
        ' them. The same test is used again when the total is rebuilt.
        If gPrefs(129) = "A" Then
            txtScores.Text = "Add Scores"
        Else
            txtScores.Text = "Multiply Scores"
        End If

        ' "Medic" opens on the medication tab and is then turned into "Modify", so the branches
        ' below only ever see "Modify" for it.
        If pAction = "Medic" Then
            tab.SelectedTabPage = tabmedic
            pAction = "Modify"
        End If
        If pAction = "Add" Or pAction = "AddOnline" Then
            btnChangeOwner.Visible = False
            If common.gRestricted Then
                Dim dr As OleDbDataReader

                ' In restricted mode every pet in tblpet is counted. At 50 or more the message is
                ' shown and the application exits before any add screen is set up.
                dr = common.fn_select("select count(pet_no) as countpet from tblpet")
                dr.Read()
                If dr.Item("countpet") >= 50 Then
                    MsgBox("You are running a restricted version that allows a maximum of 50 pets.", MsgBoxStyle.Critical)
                    dr.Close()
                    Application.Exit()
                End If
                dr.Close()
            End If
            pr_initialise()
            ' A pet that does not exist yet has no bookings, so the bookings tab is removed.
            tab.TabPages.Remove(tabbookings)
            Me.Text = "Add Pet Details"
            inifile.pr_version(Me)
            lblPetNo.Text = "<New>"
            iPetNo = -99
            If cmbAnimal.Properties.Items.Count = 2 Then
                cmbAnimal.SelectedIndex = 0      ' pre-set species to the only one.
            End If
            chkDoB.Checked = True
        ElseIf pAction = ("Modify") Or pAction = "Medic" Then
            Me.Text = "Modify Pet Details"
            inifile.pr_version(Me)
            lblPetNo.Text = iPetNo
            pr_load_data()
            Dim dr As OleDbDataReader
            ' Each row gives a score type, its chosen value key and the value. The row is matched
            ' to the combo index whose pair Value equals sv_st_no, and rows whose type is not in
            ' the combo are ignored. If there are no rows, the total stays 0.
            dr = common.fn_select("select sv_st_no, sv_no, sv_value from tblpetscore, tblscorevalue where ps_sv_no=sv_no and ps_pet_no=" & iPetNo)
            Dim iTotalScore As Integer = 0
            Dim bFirstScore As Boolean = True
            While dr.Read
                For i As Integer = 0 To cmbScoreType.Properties.Items.Count - 1
                    If CType(cmbScoreType.Properties.Items(i), common.comboPair).Value = dr.Item("sv_st_no") Then
                        aScoreValueKeys(i) = dr.Item("sv_no")
                        aScoreValues(i) = dr.Item("sv_value")
                        If gPrefs(129) = "A" Then
                            iTotalScore += dr.Item("sv_value")
                        Else
                            ' In multiply mode the first value taken seeds the total. Example:
                            ' values 2, 3 and 4 give 9 when added and 24 when multiplied.
                            If bFirstScore Then 'first time
                                iTotalScore = dr.Item("sv_value")
                                bFirstScore = False
                            Else
                                iTotalScore *= dr.Item("sv_value")
                            End If
                        End If
                        Exit For
                    End If
                Next
            End While
            dr.Close()
            ' txtTotalScore holds the stored total loaded by pr_load_data. When the recomputed
            ' total differs, the user is told, and the field is then overwritten.
            If CStr(iTotalScore) <> txtTotalScore.Text Then
                MsgBox("Updating pet score from " & txtTotalScore.Text & " to " & iTotalScore, MsgBoxStyle.Information)
            End If

            txtTotalScore.Text = iTotalScore
            pr_set_score_desc()
        End If
        common.pr_set_icons_16(ImageCollection1)
        ' bLoaded is set only after every field and combo has been filled.
        bLoaded = True
    End Sub

    Private Sub pr_customer(ByVal iCustNo As Integer)
        Dim dr As OleDbDataReader

        ' Only the first matching row is read. The title is added in brackets after the surname,
        ' and an empty title gives the surname alone.
        dr = common.fn_select("select * from tblcustomer where cust_no=" & iCustNo)
        dr.Read()
        txtCustomer.Text = dr.Item("cust_surname") & IIf(dr.Item("cust_title") = "", "", " (" & dr.Item("cust_title") & ")")
        dr.Close()
    End Sub

    Private Sub pr_initialise()
        ' Preference 105 "Y" makes a new pet default to isolation "Yes".
        If gPrefs(105) = "Y" Then
            cmbIsolate.SelectedItem = "Yes"
        Else
            cmbIsolate.SelectedItem = "No"
        End If
        dtpDOB.DateTime = Today
        cmbSex.SelectedItem = ""
        cmbSpeyed.SelectedItem = ""
        cmbCollarSize.SelectedItem = "0"
        txtWeight.Text = "0"
        ssFeedWarning.Caption = "No feed defined. No feed times set."

        iSpecNo = -1
        txtTotalScore.Text = "0"
        ' The grids are loaded here as well, so a new pet shows its grid data with no pet loaded.
        pr_load_innoculations()
        pr_load_pet_innoculations()
        pr_load_medications()
        pr_load_documents()
        pr_load_weights()

    End Sub

End Class
End Namespace
