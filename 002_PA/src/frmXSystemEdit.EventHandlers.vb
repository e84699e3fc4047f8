' Event handlers for a form that edits one row of whichever table pTable names, and for its
' payment and surcharge entry. Choosing a pay type loads that type's surcharges from tblsurcharge
' into a combo as display text, and pr_calc_surcharge reads the value back from the end of the
' selected text into the shared dSurcharge. The visibility of lblPlusSurcharge decides whether the
' amount and deposit handlers recalculate the surcharge. Other handlers fill report paths from
' file dialogs, open the RTF editor, keep the closed-date range in order, clamp spin edits to zero
' and enable the SMS auto-send options.
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.IO

Namespace PA
Partial Public Class frmXSystemEdit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Pay variables"

#End Region

    ''' <summary>
    ''' Copies the required deposit into the payment amount, then recalculates the surcharge only
    ''' when the chosen pay type has surcharges and the surcharge label is showing.
    ''' </summary>
    Private Sub btnDeposit_Click(sender As Object, e As EventArgs) Handles btnDeposit.Click
        txtPmtAmt.EditValue = dDepositReqd
        If lblPlusSurcharge.Visible Then pr_calc_surcharge()
    End Sub

    Private Sub btnSecurity_Click(sender As Object, e As EventArgs) Handles btnSecurity.Click
        ' Opens the security dialog for the record identified by pKey.
        frmXSecurity.ShowDialog(pKey)
    End Sub

    Private Sub cmbVat_Validating(sender As Object, e As CancelEventArgs) Handles cmbVat.Validating

    End Sub

    Private Sub cmbVat2_Validating(sender As Object, e As CancelEventArgs) Handles cmbVat2.Validating

    End Sub

    Private Sub cmbExVat_Validating(sender As Object, e As CancelEventArgs) Handles cmbExVat.Validating

    End Sub

    Private Sub cmbExVat2_Validating(sender As Object, e As CancelEventArgs) Handles cmbExVat2.Validating

    End Sub

    Private Sub txtPmtAmt_TextChanged(sender As Object, e As EventArgs) Handles txtPmtAmt.TextChanged
        ' Keeps the displayed total in step with each keystroke while surcharges apply.
        If lblPlusSurcharge.Visible Then pr_calc_surcharge()
    End Sub

    Private Sub txtPmtAmt_Validating(sender As Object, e As CancelEventArgs) Handles txtPmtAmt.Validating

    End Sub

    Private Sub txtVatPercentage_Validating(sender As Object, e As CancelEventArgs) Handles txtVatPercentage.Validating

    End Sub

    Private Sub btnBrowse_Click(sender As Object, e As EventArgs) Handles btnBrowse.Click
        ' The one dlgBrowse dialog is shared with the RTF browse button, so its filter and title
        ' are set again on every click.
        dlgBrowse.Filter = "MS Word files (*.doc;*.docx)|*.doc;*.docx|All Files (*.*)|*.*"
        dlgBrowse.Title = "Select your MS Word report"
        If dlgBrowse.ShowDialog() = DialogResult.OK Then
            txtMswPath.Text = dlgBrowse.FileName
            txtMswPath.Focus()
        End If

    End Sub

    Private Sub btnRTFBrowse_Click(sender As Object, e As EventArgs) Handles btnRTFBrowse.Click
        dlgBrowse.Filter = "RTF files (*.rtf)|*.rtf|All Files (*.*)|*.*"
        dlgBrowse.Title = "Select your RTF report"
        If dlgBrowse.ShowDialog() = DialogResult.OK Then
            txtRTFPath.Text = dlgBrowse.FileName
            txtRTFPath.Focus()
        End If

    End Sub

    Private Sub btnRTFEditor_Click(sender As Object, e As EventArgs) Handles btnRTFEditor.Click
        ' The file is checked only when a path is entered, so an empty path still opens the editor
        ' with no file.
        If txtRTFPath.Text <> "" Then
            If Not File.Exists(txtRTFPath.Text) Then
                MsgBox("Cannot find file: " & txtRTFPath.Text)
                Exit Sub
            End If
        End If

        frmXEditor.ShowDialog(txtRTFName.Text, txtRTFPath.Text, "Design", "")
        ' After the editor closes, common.gRTFFilename is compared with the path box, and the user
        ' may adopt the new path or keep the old one.
        If common.gRTFFilename <> txtRTFPath.Text Then
            If MsgBox("Would you like to change the path to: " & common.gRTFFilename, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                txtRTFPath.Text = common.gRTFFilename
            End If
        End If
    End Sub

    Private Sub frmXSystemEdit_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Moves focus to the first input for the table being edited. Several tables share
        ' txtCategory, and a table not listed here leaves focus unchanged.
        Select Case pTable
            Case "tblbreed"
                txtBreed.Focus()

            Case "tblspecies"
                txtAnimal.Focus()

            Case "tblbillcategory"
                txtCategory.Focus()

            Case "tblmsword"
                txtMswName.Focus()

            Case "tblrtf"
                txtRTFName.Focus()

            Case "tblemailtemplate"
                txtTemplateName.Focus()

            Case "tbluser"
                txtInitials.Focus()

            Case "tblweight"
                txtCategory.Focus()

            Case "tblrunsize"
                txtCategory.Focus()

            Case "tblrun"
                txtRunCode.Focus()

            Case "tblcolour"
                txtColour.Focus()

            Case "tblruntype"
                txtRunType.Focus()

            Case "tbltitle"
                txtTitle.Focus()

            Case "tblinnoculation"
                txtInnDesc.Focus()

            Case "tblvatrate"
                txtVatCode.Focus()

            Case "tblfeed"
                txtFeedType.Focus()

            Case "tblpaymentref"
                txtPayRefText.Focus()

            Case "tblpaymenttype"
                txtCategory.Focus()

            Case "tblsource"
                txtSrcDesc.Focus()

            Case "tblpickup"
                txtZoneCode.Focus()

            Case "tblpickupstatus"
                txtCategory.Focus()

            Case "tbltraining"
                txtCourse.Focus()

            Case "tbllocation"
                txtLocName.Focus()

            Case "tblclub"
                txtClubName.Focus()

            Case "tblresource"
                txtResourceName.Focus()

            Case "tblsms"
                txtSMSCode.Focus()

            Case "tblcomments"
                txtCommentsCode.Focus()

            Case "tbltranslate"
                txtTransFrom.Focus()

            Case "tblcustom"
                txtCustomCode.Focus()

            Case "tblextra"
                txtExtraDesc.Focus()

            Case "tblservice"
                txtSrvCode.Focus()

            Case "tblpayment"
                dtpPmt.Focus()

            Case "tblscoretype"
                txtCategory.Focus()

            Case "tblscorevalue"
                txtScoreValue.Focus()

            Case "tblscoreresult"
                txtScoreResult.Focus()

        End Select

    End Sub

    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        ' Any value other than "Amount" selects percentage entry. The currency mask "c" and the
        ' fixed two-decimal mask "f2" are set on the field being enabled.
        If RadioGroup1.EditValue = "Amount" Then
            txtSurAmount.Enabled = True
            txtSurPercent.Enabled = False
            txtSurAmount.Focus()
            txtSurAmount.Properties.Mask.EditMask = "c"
        Else
            txtSurAmount.Enabled = False
            txtSurPercent.Enabled = True
            txtSurPercent.Focus()
            txtSurPercent.Properties.Mask.EditMask = "f2"
        End If
    End Sub

    Private Sub cmbPayType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbPayType.SelectedIndexChanged
        Dim sSur As String = ""

        ' Clearing first stops a change of pay type from adding to the previous type's list.
        cmbSurcharge.Properties.Items.Clear()
        ' Single quotes in the pay type's Description are doubled so the SQL string literal stays
        ' intact.
        Dim dr As OleDbDataReader = common.fn_select("select * from tblsurcharge where sur_pay_type='" & Replace(CType(cmbPayType.SelectedItem, common.comboPair).Description, "'", "''") & "'")
        Do While dr.Read
            ' Each item's text ends with its value, for example "Card 2.5%". pr_calc_surcharge
            ' reads the last space-separated word, so the value must stay at the end of the text.
            If dr("sur_type") = "P" Then sSur = String.Format("{0} {1:0.###}%", dr("sur_desc"), dr("sur_percentage"))
            If dr("sur_type") = "A" Then sSur = String.Format("{0} {1:c}", dr("sur_desc"), dr("sur_amount"))
            cmbSurcharge.Properties.Items.Add(sSur)
        Loop
        dr.Close()

        ' With no surcharges, the controls are hidden and dSurcharge is zeroed. Hiding
        ' lblPlusSurcharge also stops later recalculation by the amount and deposit handlers.
        If cmbSurcharge.Properties.Items.Count = 0 Then
            lblSurcharge.Visible = False
            cmbSurcharge.Visible = False
            lblPlusSurcharge.Visible = False
            dSurcharge = 0
        Else
            ' Preselects the first surcharge so that a total is shown at once.
            cmbSurcharge.SelectedIndex = 0
            lblSurcharge.Visible = True
            cmbSurcharge.Visible = True
            lblPlusSurcharge.Visible = True
            pr_calc_surcharge()
        End If
    End Sub

    ''' <summary>
    ''' Works out dSurcharge from the payment amount and the selected item's text and shows amount
    ''' plus surcharge. For example, an amount of 200 with "Card 2.5%" gives a last word of "2.5%",
    ''' which becomes 2.5, so 200 * 2.5 / 100 = 5 and the label shows 205.
    ''' </summary>
    Private Sub pr_calc_surcharge()
        Dim dPercent As Double
        Dim ParmList() As String
        Dim i As Integer
        Dim dAmount As Double = 0

        ' The reset comes before the early exit, so with nothing selected the surcharge stays 0
        ' and the label shows the bare amount.
        dSurcharge = 0
        If IsNumeric(txtPmtAmt.Text) Then dAmount = CDbl(txtPmtAmt.Text)
        lblPlusSurcharge.Text = String.Format("+ surcharge = {0:c}", dAmount)
        If cmbSurcharge.SelectedIndex < 0 Then
            Exit Sub
        End If
        ParmList = Split(CStr(cmbSurcharge.SelectedItem), " ")
        ' Index of the last word, which holds the percentage or the fixed amount.
        i = System.Linq.Enumerable.Count(ParmList) - 1
        ' A "%" in the word means a percentage of the amount. Otherwise the word is a fixed sum
        ' added whatever the payment is.
        If InStr(ParmList(i), "%") > 0 Then
            ' Drops the trailing "%" before converting.
            dPercent = CDbl(Mid$(ParmList(i), 1, Len(ParmList(i)) - 1))
            ' An empty or non-numeric payment entry counts as zero here.
            dSurcharge = (dAmount * dPercent) / 100
        Else
            dPercent = CDbl(ParmList(i))
            dSurcharge = dPercent
        End If

        ' Rounded to two decimals before it is added to the shown total and kept in dSurcharge.
        dSurcharge = Math.Round(dSurcharge, 2)
        lblPlusSurcharge.Text = String.Format("+ surcharge = {0:c}", dAmount + dSurcharge)
    End Sub

    Private Sub cmbSurcharge_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbSurcharge.SelectedIndexChanged
        pr_calc_surcharge()

    End Sub

    ''' <summary>
    ''' One handler serves all four spin edits and reads the control from sender. Any negative entry
    ''' is reset to 0.
    ''' </summary>
    Private Sub udMaxPlaces_ValueChanged(sender As Object, e As EventArgs) Handles udMaxPlaces.ValueChanged, udAlert.ValueChanged, udALertLow.ValueChanged, udAlertPeak.ValueChanged
        Dim spin As DevExpress.XtraEditors.SpinEdit = CType(sender, DevExpress.XtraEditors.SpinEdit)

        If spin.Value < 0 Then spin.Value = 0
    End Sub

    Private Sub dtpClosedFrom_Validating(sender As Object, e As CancelEventArgs) Handles dtpClosedFrom.Validating
        ' Moving the start past the end pulls the end forward to match, so the range never
        ' inverts.
        If dtpClosedFrom.DateTime > dtpClosedTo.DateTime Then
            dtpClosedTo.DateTime = dtpClosedFrom.DateTime
        End If
    End Sub

    Private Sub dtpClosedTo_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles dtpClosedTo.Validating
        ' The mirror case: moving the end before the start pulls the start back to the end.
        If dtpClosedFrom.DateTime > dtpClosedTo.DateTime Then
            dtpClosedFrom.DateTime = dtpClosedTo.DateTime
        End If
    End Sub

    Private Sub chkAutoSMS_CheckStateChanged(sender As Object, e As EventArgs) Handles chkAutoSMS.CheckStateChanged
        ' The auto-send days, send option and booking type are editable only while automatic SMS
        ' is checked.
        If chkAutoSMS.Checked Then
            spinAutoDays.Enabled = True
            cmbAutoSend.Enabled = True
            cmbBookingTypeSMS.Enabled = True
        Else
            spinAutoDays.Enabled = False
            cmbAutoSend.Enabled = False
            cmbBookingTypeSMS.Enabled = False
        End If
    End Sub
End Class
End Namespace
