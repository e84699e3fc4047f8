' Validates and saves one record in a dialog that edits many lookup tables: pTable names the table
' and pAction is "Add" or "Modify". The OK handler runs two Select Case blocks over pTable. The
' first checks the controls that belong to that table and stops at the first failure, focusing the
' control at fault. The second builds insert or update SQL from the same controls and runs it
' through the common helpers. On Add the new identity becomes pKey and is copied to gParamKey, and
' every path that reaches the end sets DialogResult to OK; several tables also refresh rates or
' rewrite linked rows inside a transaction.
Imports System.Collections.Generic
Imports System.Linq

Namespace PA
Partial Public Class frmXSystemEdit
  Inherits DevExpress.XtraEditors.XtraForm

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Validation and saving are kept apart so that nothing is written unless every check for
    ''' pTable passes. Each failed check shows a message, moves focus and returns with the dialog
    ''' still open. A pTable value that matches no Case falls through both Select blocks, so for it
    ''' only the closing gParamKey copy and the DialogResult assignment run.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        'save details
        Dim I As Integer
        ' sMsg and sIdList are reused as scratch strings. sIdList holds the closure-overlap query,
        ' and sMsg later carries the run group, the inoculation mandatory flag and the
        ' custom-report screen codes.
        Dim sMsg, sIdList As String
        Dim decPmt As Decimal
        ' vAmount is one booking's share of a payment and dPayments the running total already
        ' allocated. The last booking processed takes the exact remainder, so the shares add up to
        ' the amount typed.
        Dim vAmount, dPayments As Double
        Dim bIsChecked As Boolean
        Dim sPetName As String
        Dim sBillingType As String

        ' Each reader opened with common.fn_select is closed by this handler before it moves on,
        ' including in the early-exit branch of the inoculation check.
        Dim rst As OleDb.OleDbDataReader
        Dim sBookingType As String
        Dim sInactive, sBookInactive As String
        Dim sDispScreens As String

        'make sure all required fields have been entered
        Select Case pTable

            Case Is = "tblspecies"
                ' Only a truly empty string fails this test, so a value made only of spaces
                ' passes; the service code further down is trimmed first and behaves differently.
                If txtAnimal.Text = "" Then
                    MsgBox("Please enter a value for animal.", MsgBoxStyle.Exclamation)
                    txtAnimal.Focus()
                    Exit Sub
                End If

                'As it is a combo box, need to check unique ourselves
                If fnCheckUnique() = False Then
                    ' fnCheckUnique takes no arguments and is called for most tables here, so it
                    ' must work out what to check from the form's own state for the current
                    ' pTable. On False this handler shows no message of its own; it only refocuses
                    ' the field and returns.
                    txtAnimal.Focus()
                    Exit Sub
                End If
            Case Is = "tblbillcategory"
                If txtCategory.Text = "" Then
                    MsgBox("Please enter a value for category.", MsgBoxStyle.Exclamation)
                    txtCategory.Focus()
                    Exit Sub
                End If

                'As it is a combo box, need to check unique ourselves
                If fnCheckUnique() = False Then
                    txtCategory.Focus()
                    Exit Sub
                End If
            Case Is = "tblweight"
                If txtCategory.Text = "" Then
                    MsgBox("Please enter a value for weight limit.", MsgBoxStyle.Exclamation)
                    txtCategory.Focus()
                    Exit Sub
                End If
                ' IsNumeric accepts text such as "12.5" or " 12", so the checks that follow
                ' convert with CDbl or CInt rather than reading the text directly.
                If IsNumeric(txtCategory.Text) = False Then
                    MsgBox("Please enter a numeric value for weight limit.", MsgBoxStyle.Exclamation)
                    txtCategory.Focus()
                    Exit Sub
                End If
                ' The duplicate check runs before the upper-bound check, so a duplicate value that
                ' is also too large is stopped at the duplicate check.
                If fnCheckUnique() = False Then
                    txtCategory.Focus()
                    Exit Sub
                End If
                ' CDbl keeps any fraction, so "12.5" is compared as 12.5 and "13.5" as 13.5.
                If CDbl(txtCategory.Text) > 99999999 Then
                    MsgBox("Please enter a numeric value less than 99,999,999.", MsgBoxStyle.Exclamation)
                    txtCategory.Focus()
                    Exit Sub
                End If
                ' CInt rounds any fraction to the nearest whole number, with halves going to the
                ' even neighbour. So "0012" is stored as 12, "12.5" as 12 and "13.5" as 14. The
                ' 99,999,999 bound above keeps positive values well inside the Integer range of
                ' CInt.
                txtCategory.Text = CStr(CInt(txtCategory.Text))  'strip leading zeroes
            Case Is = "tblrunsize"
                If txtCategory.Text = "" Then
                    MsgBox("Please enter a value for run size.", MsgBoxStyle.Exclamation)
                    txtCategory.Focus()
                    Exit Sub
                End If

                ' Run sizes are not tested for being numeric, unlike weight limits; any non-empty
                ' text that passes fnCheckUnique is accepted.
                If fnCheckUnique() = False Then
                    txtCategory.Focus()
                    Exit Sub
                End If
            Case Is = "tblmsword"
                If txtMswName.Text = "" Then
                    MsgBox("Please enter a value for name.", MsgBoxStyle.Exclamation)
                    txtMswName.Focus()
                    Exit Sub
                End If
                If fnCheckUnique() = False Then
                    txtMswName.Focus()
                    Exit Sub
                End If
                If txtMswPath.Text = "" Then
                    MsgBox("Please enter a value for path.", MsgBoxStyle.Exclamation)
                    txtMswPath.Focus()
                    Exit Sub
                End If
                ' FileExists returns False both for a missing file and for a path that names a
                ' folder. The path must therefore name a file that exists when OK is pressed, not
                ' only when it was chosen.
                If My.Computer.FileSystem.FileExists(txtMswPath.Text) = False Then
                    MsgBox("Please enter a valid path or click the 'Browse' button.", MsgBoxStyle.Exclamation)
                    txtMswPath.Focus()
                    Exit Sub
                End If

            Case Is = "tblrtf"
                If txtRTFName.Text = "" Then
                    MsgBox("Please enter a value for name.", MsgBoxStyle.Exclamation)
                    txtRTFName.Focus()
                    Exit Sub
                End If
                If fnCheckUnique() = False Then
                    txtRTFName.Focus()
                    Exit Sub
                End If
                If txtRTFPath.Text = "" Then
                    MsgBox("Please enter a value for path.", MsgBoxStyle.Exclamation)
                    txtRTFPath.Focus()
                    Exit Sub
                End If
                ' This is the same existence test as for the other document path: a folder or a
                ' missing file stops the save.
                If My.Computer.FileSystem.FileExists(txtRTFPath.Text) = False Then
                    MsgBox("Please enter a valid path or click the 'Browse' button.", MsgBoxStyle.Exclamation)
                    txtRTFPath.Focus()
                    Exit Sub
                End If

            Case Is = "tblemailtemplate"
                If txtTemplateName.Text = "" Then
                    MsgBox("Please enter a value for name.", MsgBoxStyle.Exclamation)
                    txtTemplateName.Focus()
                    Exit Sub
                End If
                If fnCheckUnique() = False Then
                    txtTemplateName.Focus()
                    Exit Sub
                End If

            Case Is = "tbluser"
                If txtInitials.Text = "" Then
                    MsgBox("Please enter a value for user initials.", MsgBoxStyle.Exclamation)
                    txtInitials.Focus()
                    Exit Sub
                End If

                ' UCase makes the reserved-initials test case-insensitive, so "sys" and "Sys" are
                ' refused as well as "SYS". The test comes before fnCheckUnique, so reserved
                ' initials never reach the uniqueness check.
                If UCase(txtInitials.Text) = "SYS" Then
                    MsgBox("The 'SYS' initials are reserved for system use, please enter different initials.", MsgBoxStyle.Exclamation)
                    txtInitials.Focus()
                    Exit Sub
                End If

                If fnCheckUnique() = False Then
                    txtInitials.Focus()
                    Exit Sub
                End If

            Case Is = "tblbreed"
                If txtBreed.Text = "" Then
                    MsgBox("Please enter a value for breed.", MsgBoxStyle.Exclamation)
                    txtBreed.Focus()
                    Exit Sub
                End If

                ' Only the combo text is tested here. The save stage later casts SelectedItem to
                ' comboPair to read the species and category numbers, so both combos are expected
                ' to hold a list selection.
                If cmbAnimal.Text = "" Then
                    MsgBox("Please enter a value for animal from the drop-down list.", MsgBoxStyle.Exclamation)
                    cmbAnimal.Focus()
                    Exit Sub
                End If

                If cmbCategory.Text = "" Then
                    MsgBox("Please enter a value for category from the drop-down list.", MsgBoxStyle.Exclamation)
                    cmbCategory.Focus()
                    Exit Sub
                End If

                If fnCheckUnique() = False Then
                    txtBreed.Focus()
                    Exit Sub
                End If

            Case Is = "tblrun"

                If txtRunCode.Text = "" Then
                    MsgBox("Please enter a value for run.", MsgBoxStyle.Exclamation)
                    txtRunCode.Focus()
                    Exit Sub
                End If

                If fnCheckUnique() = False Then
                    txtRunCode.Focus()
                    Exit Sub
                End If

                ' The scan stops at the first checked species; one ticked entry is enough. An
                ' empty list, or a list with nothing ticked, stops the save.
                bIsChecked = False
                For I = 0 To lstSpecies.Items.Count - 1
                    If lstSpecies.Items(I).CheckState = System.Windows.Forms.CheckState.Checked Then
                        bIsChecked = True
                        Exit For
                    End If
                Next
                If bIsChecked = False Then
                    MsgBox("Please select one or animals from the list.", MsgBoxStyle.Exclamation)
                    lstSpecies.Focus()
                    Exit Sub
                End If

                ' When the run size combo is hidden, its first entry is selected so that the save
                ' stage still has a SelectedItem to read a size number from. The test that follows
                ' only applies while the user can see the combo.
                If cmbRunSize.Visible = False Then
                    cmbRunSize.SelectedIndex = 0  'set to default dog size
                End If
                If cmbRunSize.Visible And cmbRunSize.Text = "" Then
                    MsgBox("Please enter a value for the run size from the drop-down list.", MsgBoxStyle.Exclamation)
                    cmbRunSize.Focus()
                    Exit Sub
                End If
                If cmbRunType.Text = "" Then
                    MsgBox("Please enter a value for the run type from the drop-down list.", MsgBoxStyle.Exclamation)
                    cmbRunType.Focus()
                    Exit Sub
                End If

            Case Is = "tblcolour"
                If txtColour.Text = "" Then
                    MsgBox("Please enter a value for colour.", MsgBoxStyle.Exclamation)
                    txtColour.Focus()
                    Exit Sub
                End If
                If fnCheckUnique() = False Then
                    txtColour.Focus()
                    Exit Sub
                End If

            Case Is = "tblruntype"
                If txtRunType.Text = "" Then
                    MsgBox("Please enter a value for run type.", MsgBoxStyle.Exclamation)
                    txtRunType.Focus()
                    Exit Sub
                End If
                If fnCheckUnique() = False Then
                    txtRunType.Focus()
                    Exit Sub
                End If

            Case Is = "tblrunclosed"
                ' A negative SelectedIndex means no run has been chosen. This check also guards
                ' the cast of SelectedItem to comboPair in the overlap query just below.
                If cmbRunCode.SelectedIndex < 0 Then
                    MsgBox("Please select a run code.", MsgBoxStyle.Exclamation)
                    cmbRunCode.Focus()
                    Exit Sub
                End If
                ' Two ranges overlap when the stored start is on or before the new end and the
                ' stored end is on or after the new start. For a stored closure from the 10th to
                ' the 15th, a new one from the 14th to the 20th matches (10 <= 20 and 15 >= 14).
                ' One from the 16th to the 20th does not, because 15 >= 16 is false. Touching on
                ' the same day counts as an overlap.
                sIdList = "select * from tblrunclosed " & _
                          "where rc_start_date <= " + common.fn_SQLdate(dtpClosedTo.DateTime) + " and rc_end_date >= " + common.fn_SQLdate(dtpClosedFrom.DateTime) + " and rc_run_no = " & CType(cmbRunCode.SelectedItem, common.comboPair).Value
                ' On Modify the row being edited is left out by its rc_no; otherwise its own
                ' stored dates could count as an overlap with the new ones.
                If pAction = "Modify" Then
                    sIdList = sIdList + " and rc_no <> " + CStr(pKey)
                End If
                rst = common.fn_select(sIdList)
                ' Only whether any row exists matters, so HasRows is copied into bIsChecked and
                ' the reader is closed before the message box opens.
                bIsChecked = rst.HasRows
                rst.Close()
                If bIsChecked = True Then
                    MsgBox("These closure dates overlap with other closure dates for this run." & vbCrLf & "Please choose different dates.", MsgBoxStyle.Exclamation)
                    cmbRunCode.Focus()
                    Exit Sub
                End If

            Case Is = "tbltitle"
                If txtTitle.Text = "" Then
                    MsgBox("Please enter a value for title.", MsgBoxStyle.Exclamation)
                    txtTitle.Focus()
                    Exit Sub
                End If
                If fnCheckUnique() = False Then
                    txtTitle.Focus()
                    Exit Sub
                End If
                ' When an existing title's text is changed, fnCheckTitle receives the old text
                ' held in sCurrTitle, and a False result stops the save with nothing written. New
                ' titles, and edits that leave the text unchanged, skip this call.
                If pAction = "Modify" Then
                    If sCurrTitle <> txtTitle.Text Then
                        If fnCheckTitle(sCurrTitle) = False Then
                            Exit Sub
                        End If
                    End If
                End If


            Case Is = "tblservice"
                ' Trim makes a code made only of spaces count as empty.
                If Trim(txtSrvCode.Text) = "" Then
                    MsgBox("Please enter a value for Service Code.", MsgBoxStyle.Exclamation)
                    txtSrvCode.Focus()
                    Exit Sub
                End If
                ' InStr returns 0 when the trimmed code has no space, so spaces at either end are
                ' ignored while a space inside the code is refused: " AB " passes and "A B" does
                ' not. The trimmed text is written back to the box at the end of this case, so the
                ' save stage stores the code without padding.
                If InStr(1, Trim(txtSrvCode.Text), " ") = 0 Then
                Else
                    MsgBox("Service names cannot include spaces within the name. " & vbCrLf & "Use an underscore (_) instead or remove the space(s).", MsgBoxStyle.Critical)
                    txtSrvCode.Focus()
                    Exit Sub
                End If

                If fnCheckUnique() = False Then
                    txtSrvCode.Focus()
                    Exit Sub
                End If
                If txtSrvDesc.Text = "" Then
                    MsgBox("Please enter a value for Service Description.", MsgBoxStyle.Exclamation)
                    txtSrvDesc.Focus()
                    Exit Sub
                End If

                ' The codes PICKUP and DROPOFF, compared exactly and case-sensitively, are exempt
                ' from needing a booking and a billing type; any other code must have both
                ' selected. For the exempt codes an unselected billing combo gives empty text, so
                ' its first character, stored later as srv_bill_type, is an empty string.
                If txtSrvCode.Text <> "PICKUP" And txtSrvCode.Text <> "DROPOFF" Then
                    If cmbBookingType.SelectedIndex < 0 Then
                        MsgBox("Please select a booking type.", MsgBoxStyle.Exclamation)
                        cmbBookingType.Focus()
                        Exit Sub
                    End If
                    If cmbBillingType.SelectedIndex < 0 Then
                        MsgBox("Please select a billing type.", MsgBoxStyle.Exclamation)
                        cmbBillingType.Focus()
                        Exit Sub
                    End If
                End If
                ' Both tax rates must be numeric, even when zero is meant, because the save stage
                ' converts each with CDbl before formatting it for SQL.
                If IsNumeric(cmbVat.Text) = False Then
                    MsgBox("Please enter a numeric value for the tax rate.", MsgBoxStyle.Exclamation)
                    cmbVat.Focus()
                    Exit Sub
                End If
                If IsNumeric(cmbVat2.Text) = False Then
                    MsgBox("Please enter a numeric value for the second tax rate.", MsgBoxStyle.Exclamation)
                    cmbVat2.Focus()
                    Exit Sub
                End If
                txtSrvCode.Text = Trim(txtSrvCode.Text)

            Case Is = "tblinnoculation"
                If txtInnDesc.Text = "" Then
                    MsgBox("Please enter a value for Inoculation.", MsgBoxStyle.Exclamation)
                    txtInnDesc.Focus()
                    Exit Sub
                End If
                If fnCheckUnique() = False Then
                    txtInnDesc.Focus()
                    Exit Sub
                End If

                If cmbInocAnimal.Text = "" Then
                    MsgBox("Please enter a value for animal from the drop-down list.", MsgBoxStyle.Exclamation)
                    cmbInocAnimal.Focus()
                    Exit Sub
                End If

                ' On Modify, the query looks for pets that already carry this inoculation but
                ' belong to a species other than the one now chosen. Finding any blocks the change
                ' of animal type. Adding a new inoculation skips the query, since no pet can use
                ' it yet.
                If pAction = "Modify" Then
                    'Check Animal type for changing inoculations
                    rst = common.fn_select("select top 5 pet_no, pet_name from tblpetinnoculation, tblpet " & _
                                           "where pet_no=pi_pet_no " & _
                                           "and pi_inn_no = " & pKey & _
                                           " and pet_spec_no <> " & CInt(CType(cmbInocAnimal.SelectedItem, common.comboPair).Value))
                    ' TOP 5 caps the list, so the message gives up to five examples, one per line
                    ' as id and name, rather than every affected pet.
                    If rst.HasRows Then
                        sPetName = ""
                        While rst.Read()
                            sPetName = sPetName & vbCrLf & "Pet Id=" & rst("pet_no") & "  Pet Name=" & rst("pet_name")
                        End While
                        rst.Close()
                        MsgBox("You cannot change the 'Animal' type to " & cmbInocAnimal.Text & " because" & vbCrLf & _
                               "this inoculation is used by other animal types, eg:" & vbCrLf & _
                               sPetName, MsgBoxStyle.Exclamation)
                        Exit Sub
                    End If
                    rst.Close()
                End If


            Case Is = "tblvatrate"
                If txtVatCode.Text = "" Then
                    MsgBox("Please enter a value for Tax code.", MsgBoxStyle.Critical)
                    txtVatCode.Focus()
                    Exit Sub
                End If
                If fnCheckUnique() = False Then
                    txtVatCode.Focus()
                    Exit Sub
                End If
                If txtVatDesc.Text = "" Then
                    MsgBox("Please enter a value for Tax description.", MsgBoxStyle.Critical)
                    txtVatDesc.Focus()
                    Exit Sub
                End If

                If txtVatPercentage.Text = "" Then
                    MsgBox("Please enter a value for Tax percentage.", MsgBoxStyle.Critical)
                    txtVatPercentage.Focus()
                    Exit Sub
                End If
                If IsNumeric(txtVatPercentage.Text) = False Then
                    MsgBox("Please enter a numeric value for Tax percentage.", MsgBoxStyle.Critical)
                    txtVatPercentage.Focus()
                    Exit Sub
                End If
                ' Zero is accepted as a tax percentage; only negative values are refused, and no
                ' upper limit is applied.
                If CDbl(txtVatPercentage.Text) < 0 Then
                    MsgBox("Tax Percentage cannot be less than 0.", MsgBoxStyle.Critical)
                    txtVatPercentage.Focus()
                    Exit Sub
                End If

            Case Is = "tblextra"
                If txtExtraDesc.Text = "" Then
                    MsgBox("Please enter a value for description.", MsgBoxStyle.Exclamation)
                    txtExtraDesc.Focus()
                    Exit Sub
                End If
                If fnCheckUnique() = False Then
                    txtExtraDesc.Focus()
                    Exit Sub
                End If
                If txtExtraNetAmt.Text = "" Then
                    MsgBox("Please enter a value for the amount.", MsgBoxStyle.Exclamation)
                    txtExtraNetAmt.Focus()
                    Exit Sub
                End If
                If IsNumeric(txtExtraNetAmt.Text) = False Then
                    MsgBox("Please enter a numeric value for the amount.", MsgBoxStyle.Exclamation)
                    txtExtraNetAmt.Focus()
                    Exit Sub
                End If
                ' Each tax-rate combo is validated only while it is visible; a hidden combo skips
                ' its numeric test.
                If cmbExVat.Visible = True Then
                    If IsNumeric(cmbExVat.Text) = False Then
                        MsgBox("Please enter a numeric value for the tax rate.", MsgBoxStyle.Exclamation)
                        cmbExVat.Focus()
                        Exit Sub
                    End If
                End If
                If cmbExVat2.Visible = True Then
                    If IsNumeric(cmbExVat2.Text) = False Then
                        MsgBox("Please enter a numeric value for the second tax rate.", MsgBoxStyle.Exclamation)
                        cmbExVat2.Focus()
                        Exit Sub
                    End If
                End If

            Case Is = "tblfeed"
                If txtFeedType.Text = "" Then
                    MsgBox("Please enter a value for feed type.", MsgBoxStyle.Exclamation)
                    txtFeedType.Focus()
                    Exit Sub
                End If
                If cmbFeedAnimal.Text = "" Then
                    MsgBox("Please enter a value for animal from the drop-down list.", MsgBoxStyle.Exclamation)
                    cmbFeedAnimal.Focus()
                    Exit Sub
                End If

                If fnCheckUnique() = False Then
                    txtFeedType.Focus()
                    Exit Sub
                End If

            Case Is = "tblsurcharge"
                If cmbSurPayType.Text = "" Then
                    MsgBox("Please select a payment type from the drop-down list.", MsgBoxStyle.Exclamation)
                    cmbSurPayType.Focus()
                    Exit Sub
                End If
                ' The payment type is the field checked for uniqueness here, so the focus returns
                ' to the payment type combo when fnCheckUnique fails.
                If fnCheckUnique() = False Then
                    cmbSurPayType.Focus()
                    Exit Sub
                End If
                ' Percentage and amount must both be numeric, whichever surcharge kind is chosen,
                ' because the save stage converts and stores both.
                If IsNumeric(txtSurPercent.Text) = False Then
                    MsgBox("Please enter a numeric value for the percentage.", MsgBoxStyle.Exclamation)
                    txtSurPercent.Focus()
                    Exit Sub
                End If
                If IsNumeric(txtSurAmount.Text) = False Then
                    MsgBox("Please enter a numeric value for the amount.", MsgBoxStyle.Exclamation)
                    txtSurAmount.Focus()
                    Exit Sub
                End If

            Case Is = "tblpayment"
                If cmbPayType.Text = "" Then
                    MsgBox("Please select a payment type from the drop-down list.", MsgBoxStyle.Exclamation)
                    cmbPayType.Focus()
                    Exit Sub
                End If

                ' An over-long reference is cut to its first 25 characters in the box, but the
                ' save still stops. The user sees the shortened text and must press OK again to
                ' accept it.
                If Len(cmbPayRef.Text) > 25 Then
                    MsgBox("Payment reference can only be a maximum of 25 characters.", MsgBoxStyle.Critical)
                    cmbPayRef.Text = Mid(cmbPayRef.Text, 1, 25)
                    cmbPayRef.Focus()
                    Exit Sub
                End If

                If txtPmtAmt.Text = "" Then
                    MsgBox("Please enter a value for the amount.", MsgBoxStyle.Exclamation)
                    txtPmtAmt.Focus()
                    Exit Sub
                End If
                If IsNumeric(txtPmtAmt.Text) = False Then
                    MsgBox("Please enter a numeric value for the amount.", MsgBoxStyle.Exclamation)
                    txtPmtAmt.Focus()
                    Exit Sub
                End If
                ' A zero amount is refused. This also keeps the surcharge split in the save stage,
                ' which divides by the payment amount, from dividing by zero.
                If CDbl(txtPmtAmt.Text) = 0 Then
                    MsgBox("Please enter a non-zero amount.", MsgBoxStyle.Exclamation)
                    txtPmtAmt.Focus()
                    Exit Sub
                End If

                ' decPmt is used only for the sign tests that follow; the split in the save stage
                ' works from CDbl of the text instead.
                decPmt = CDbl(txtPmtAmt.Text)
                If pAction = "Add" Then
                    ' On Add, vBkNo holds the bookings that the payment is spread over. A negative
                    ' amount with two or more bookings is refused, so a credit can be applied to a
                    ' single booking only.
                    If vBkNo.Count > 1 And decPmt < 0 Then
                        MsgBox("Negative payments (credits) can only be applied to one invoice at a time.", MsgBoxStyle.Information)

                        Exit Sub
                    End If

                End If

                ' The first seven characters of the payment type are compared in lower case, so
                ' any type whose text begins with "Refused", in any case, matches. A positive
                ' amount brings up a prompt: Yes returns to the amount box, while No carries on
                ' and saves the positive value.
                If LCase(Mid(cmbPayType.Text, 1, 7)) = "refused" Then
                    If decPmt > 0 Then
                        If MsgBox("The amount for Refused Card/Cheq should generally be negative (e.g. -10.99)." & vbCrLf &
                           "Do you want to correct the amount ?",
                           MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                            txtPmtAmt.Focus()
                            Exit Sub
                        End If
                    End If
                End If

            Case Is = "tblsource"
                If txtSrcDesc.Text = "" Then
                    MsgBox("Please enter a value for the source description.", MsgBoxStyle.Exclamation)
                    txtSrcDesc.Focus()
                    Exit Sub
                End If
                If fnCheckUnique() = False Then
                    txtSrcDesc.Focus()
                    Exit Sub
                End If
                ' A source description can only be renamed if fnCheckSource, given the record key,
                ' returns True. Adding a new source, or saving with unchanged text, skips this
                ' call.
                If pAction = "Modify" Then
                    If sCurrSource <> txtSrcDesc.Text Then
                        If fnCheckSource(pKey) = False Then  'can't modify source if used by client already
                            Exit Sub
                        End If
                    End If
                End If

            Case Is = "tblpickup"
                If txtZoneCode.Text = "" Then
                    MsgBox("Please enter a value for the zone code.", MsgBoxStyle.Exclamation)
                    txtZoneCode.Focus()
                    Exit Sub
                End If
                If fnCheckUnique() = False Then
                    txtZoneCode.Focus()
                    Exit Sub
                End If
                ' When an existing zone code is changed, fnCheckPickup is given the record key,
                ' and a False result stops the save. The test is skipped on Add and when the code
                ' text is unchanged.
                If pAction = "Modify" Then
                    If sCurrZoneCode <> txtZoneCode.Text Then  'can't modify zone code if used by a booking already !
                        If fnCheckPickup(pKey) = False Then
                            Exit Sub
                        End If
                    End If
                End If

                If cmbRateType.Text = "" Then
                    MsgBox("Please select a charge type from the drop-down list.", MsgBoxStyle.Exclamation)
                    cmbRateType.Focus()
                    Exit Sub
                End If
                If txtRate.Text = "" Then
                    MsgBox("Please enter a value for the Charge Rate.", MsgBoxStyle.Critical)
                    txtRate.Focus()
                    Exit Sub
                End If
                If IsNumeric(txtRate.Text) = False Then
                    MsgBox("Please enter a numeric value for the Charge Rate.", MsgBoxStyle.Critical)
                    txtRate.Focus()
                    Exit Sub
                End If
                ' Zero is a valid charge rate; only negative rates are refused.
                If CDbl(txtRate.Text) < 0 Then
                    MsgBox("Charge Rate cannot be less than 0.", MsgBoxStyle.Critical)
                    txtRate.Focus()
                    Exit Sub
                End If

            Case Is = "tblpickupstatus"
                If txtCategory.Text = "" Then
                    MsgBox("Please enter a value for the status/description.", MsgBoxStyle.Exclamation)
                    txtCategory.Focus()
                    Exit Sub
                End If
                If fnCheckUnique() = False Then
                    txtCategory.Focus()
                    Exit Sub
                End If

            Case Is = "tbltraining"
                If txtCourse.Text = "" Then
                    MsgBox("Please enter a course name.", MsgBoxStyle.Exclamation)
                    txtCourse.Focus()
                    Exit Sub
                End If

                If fnCheckUnique() = False Then
                    txtCourse.Focus()
                    Exit Sub
                End If

            Case Is = "tbllocation"
                If txtLocName.Text = "" Then
                    MsgBox("Please enter a location.", MsgBoxStyle.Exclamation)
                    txtLocName.Focus()
                    Exit Sub
                End If

                If fnCheckUnique() = False Then
                    txtLocName.Focus()
                    Exit Sub
                End If

            Case Is = "tblclub"
                If txtClubName.Text = "" Then
                    MsgBox("Please enter a club name.", MsgBoxStyle.Exclamation)
                    txtClubName.Focus()
                    Exit Sub
                End If

                If fnCheckUnique() = False Then
                    txtClubName.Focus()
                    Exit Sub
                End If

            Case Is = "tblresource"
                If txtResourceName.Text = "" Then
                    MsgBox("Please enter a resource name.", MsgBoxStyle.Exclamation)
                    txtResourceName.Focus()
                    Exit Sub
                End If

                If fnCheckUnique() = False Then
                    txtResourceName.Focus()
                    Exit Sub
                End If

            Case Is = "tblsms"
                If txtSMSCode.Text = "" Then
                    MsgBox("Please enter a value for the SMS code.", MsgBoxStyle.Exclamation)
                    txtSMSCode.Focus()
                    Exit Sub
                End If
                If txtSMSText.Text = "" Then
                    MsgBox("Please enter a value for the SMS text.", MsgBoxStyle.Exclamation)
                    txtSMSText.Focus()
                    Exit Sub
                End If
                If fnCheckUnique() = False Then
                    txtSMSCode.Focus()
                    Exit Sub
                End If

                If chkAutoSMS.Checked And cmbBookingTypeSMS.SelectedIndex < 0 Then
                    MsgBox("Please select a booking type.", MsgBoxStyle.Exclamation)
                    cmbBookingTypeSMS.Focus()
                    Exit Sub
                End If

            Case Is = "tblcomments"
                If txtCommentsCode.Text = "" Then
                    MsgBox("Please enter a value for the Daily Notes code.", MsgBoxStyle.Exclamation)
                    txtCommentsCode.Focus()
                    Exit Sub
                End If
                If txtCommentsText.Text = "" Then
                    MsgBox("Please enter a value for the Daily Notes text.", MsgBoxStyle.Exclamation)
                    txtCommentsText.Focus()
                    Exit Sub
                End If
                If fnCheckUnique() = False Then
                    txtCommentsCode.Focus()
                    Exit Sub
                End If

            Case Is = "tblcustom"
                If txtCustomName.Text = "" Then
                    MsgBox("Please enter a value for the Custom Report name.", MsgBoxStyle.Exclamation)
                    txtCustomName.Focus()
                    Exit Sub
                End If
                If fnCheckUnique() = False Then
                    txtCustomName.Focus()
                    Exit Sub
                End If

            Case Is = "tbltranslate"
                If txtTransFrom.Text = "" Then
                    MsgBox("Please enter the report text/phrase to translate.", MsgBoxStyle.Exclamation)
                    txtTransFrom.Focus()
                    Exit Sub
                End If
                If fnCheckUnique() = False Then
                    txtTransFrom.Focus()
                    Exit Sub
                End If

            Case Is = "tblpaymentref"
                If txtPayRefText.Text = "" Then
                    MsgBox("Please enter a payment reference.", MsgBoxStyle.Exclamation)
                    txtPayRefText.Focus()
                    Exit Sub
                End If
                If fnCheckUnique() = False Then
                    txtPayRefText.Focus()
                    Exit Sub
                End If

            Case Is = "tblpaymenttype"
                If txtCategory.Text = "" Then
                    MsgBox("Please enter a payment type.", MsgBoxStyle.Exclamation)
                    txtCategory.Focus()
                    Exit Sub
                End If

                ' InStr finds a ':' anywhere in the description, so "Card: Visa" is refused.
                If InStr(txtCategory.Text, ":") > 0 Then
                    MsgBox("The character ':' is not permitted as part of a payment type description.", MsgBoxStyle.Exclamation)
                    txtCategory.Focus()
                    Exit Sub
                End If

                If fnCheckUnique() = False Then
                    txtCategory.Focus()
                    Exit Sub
                End If

            Case Is = "tblscoretype"
                If txtCategory.Text = "" Then
                    MsgBox("Please enter a score type description.", MsgBoxStyle.Exclamation)
                    txtCategory.Focus()
                    Exit Sub
                End If

                If fnCheckUnique() = False Then
                    txtCategory.Focus()
                    Exit Sub
                End If

            ' Score values are not passed to fnCheckUnique, so two values with the same
            ' description are allowed.
            Case Is = "tblscorevalue"
                If txtScoreValue.Text = "" Then
                    MsgBox("Please enter a score value description.", MsgBoxStyle.Exclamation)
                    txtScoreValue.Focus()
                    Exit Sub
                End If

            Case Is = "tblscoreresult"
                If txtScoreResult.Text = "" Then
                    MsgBox("Please enter a score result description.", MsgBoxStyle.Exclamation)
                    txtScoreResult.Focus()
                    Exit Sub
                End If
                ' The test uses a strict greater-than, so equal minimum and maximum values, such
                ' as 5 and 5, are accepted even though the message asks for a smaller minimum.
                If udMinScoreResult.Value > udMaxScoreResult.Value Then
                    MsgBox("The min. value must be less than the max. value.", MsgBoxStyle.Exclamation)
                    udMinScoreResult.Focus()
                    Exit Sub
                End If

        End Select


        'update or insert record
        Select Case pTable

            ' The spin-box values are written with CStr as bare numbers, and the description goes
            ' through fn_Quotes because it sits inside a quoted SQL literal.
            Case Is = "tblspecies"
                Select Case pAction
                    Case Is = "Add"
                        common.fn_sql_write("insert into tblspecies (spec_desc,spec_max_places,spec_alert,spec_alert_peak,spec_alert_low) values (" + _
                                            "'" + common.fn_Quotes(txtAnimal.Text) + "'," + _
                                            CStr(udMaxPlaces.Value) + "," + _
                                            CStr(udAlert.Value) + "," + _
                                            CStr(udAlertPeak.Value) + "," + _
                                            CStr(udALertLow.Value) + ")")
                        ' After the insert, pTable's new identity becomes pKey, and pr_synch_rates
                        ' runs so that the rates data picks up the new species. Modify only
                        ' rewrites the species columns and does not call it.
                        pKey = common.fn_GetIdentity()
                        common.pr_synch_rates()  'to capture new service
                    Case Is = "Modify"
                        common.fn_sql_write("update tblspecies set " + _
                                            "spec_desc='" + common.fn_Quotes(txtAnimal.Text) + "'," + _
                                            "spec_max_places=" + CStr(udMaxPlaces.Value) + "," + _
                                            "spec_alert=" + CStr(udAlert.Value) + "," + _
                                            "spec_alert_peak=" + CStr(udAlertPeak.Value) + "," + _
                                            "spec_alert_low=" + CStr(udALertLow.Value) + _
                                            " where spec_no=" + CStr(pKey))
                End Select

            Case Is = "tblbillcategory"
                Select Case pAction
                    Case Is = "Add"
                        ' On Add the insert, the identity read and the rate synch share one
                        ' transaction. A rename on Modify is a single update with no transaction.
                        common.pr_begin_transaction()
                        common.fn_sql_write("insert into tblbillcategory (billcat_desc) values ('" + common.fn_Quotes(txtCategory.Text) + "')")
                        pKey = common.fn_GetIdentity()
                        common.pr_synch_rates()  'to capture new service
                        common.pr_commit_transaction()
                    Case Is = "Modify"
                        common.fn_sql_write("update tblbillcategory set billcat_desc='" + common.fn_Quotes(txtCategory.Text) + "' where billcat_no=" + CStr(pKey))
                End Select

            ' Weight bands are stored as maximums only, and each row's weight_min is recalculated
            ' from the row below it after every save. So both Add and Modify run the same
            ' renumbering inside one transaction.
            Case Is = "tblweight"
                Dim iTemp, iPtr As Integer
                Dim MaxArray As New ArrayList
                Dim nWeightNo As New ArrayList

                iTemp = 0

                common.pr_begin_transaction()
                ' Any pAction other than "Add" takes the update branch here, unlike most tables,
                ' which match "Modify" explicitly.
                If pAction = "Add" Then
                    common.fn_sql_write("insert into tblweight (weight_max) values (" + common.fn_SQLInt(txtCategory.Text) + ")")
                    pKey = common.fn_GetIdentity()
                Else
                    common.fn_sql_write("update tblweight set weight_max=" + common.fn_SQLInt(txtCategory.Text) + " where weight_no=" + CStr(pKey))
                End If
                ' Rows are read in ascending weight_max order and their numbers and maximums are
                ' kept in two parallel lists. The loop then gives each row a minimum of the
                ' previous maximum plus one. Maximums of 10, 25 and 40 give minimums of 0, 11 and
                ' 26, so the bands meet without gaps or overlaps.
                rst = common.fn_select("select weight_no, weight_max from tblweight order by weight_max")
                While rst.Read
                    nWeightNo.Add(rst("weight_no"))
                    MaxArray.Add(rst("weight_max"))
                End While
                rst.Close()

                For iPtr = 0 To nWeightNo.Count - 1
                    common.fn_sql_write("update tblweight set weight_min=" + CStr(iTemp) + " where weight_no=" + CStr(nWeightNo(iPtr)))
                    ' iTemp is set after the update, so it holds the minimum for the next row; the
                    ' first row keeps the starting value of 0.
                    iTemp = MaxArray(iPtr) + 1
                Next

                common.pr_synch_rates()  'to capture new service
                common.pr_commit_transaction()
            Case Is = "tblrunsize"
                Select Case pAction
                    Case Is = "Add"
                        common.pr_begin_transaction()
                        common.fn_sql_write("insert into tblrunsize (rs_desc) values ('" + common.fn_Quotes(txtCategory.Text) + "')")
                        pKey = common.fn_GetIdentity()
                        common.pr_synch_rates()  'to capture new service
                        common.pr_commit_transaction()
                    Case Is = "Modify"
                        common.fn_sql_write("update tblrunsize set rs_desc='" + common.fn_Quotes(txtCategory.Text) + "' where rs_no=" + CStr(pKey))
                End Select

            Case Is = "tblbreed"
                ' The comboPair values of the selected animal and category supply the foreign keys
                ' for tblbreed. lSpecNo and lBillcatNo are form-level fields set here just before
                ' the write.
                lSpecNo = CType(cmbAnimal.SelectedItem, common.comboPair).Value
                lBillcatNo = CType(cmbCategory.SelectedItem, common.comboPair).Value

                Select Case pAction
                    Case Is = "Add"
                        common.fn_sql_write("insert into tblbreed (breed_spec_no,breed_desc,breed_billcat_no) values (" + _
                                            CStr(lSpecNo) + "," + _
                                            "'" + common.fn_Quotes(txtBreed.Text) + "'," + _
                                            CStr(lBillcatNo) + ")")
                        pKey = common.fn_GetIdentity()
                        common.pr_synch_rates()  'to capture new service
                    Case Is = "Modify"
                        common.fn_sql_write("update tblbreed set breed_desc='" + common.fn_Quotes(txtBreed.Text) + "'," + _
                                            "breed_spec_no=" + CStr(lSpecNo) + "," + _
                                            "breed_billcat_no=" + CStr(lBillcatNo) + _
                                            " where breed_no=" + CStr(pKey))
                End Select

            Case Is = "tblrun"
                lRsNo = CType(cmbRunSize.SelectedItem, common.comboPair).Value
                lRtNo = CType(cmbRunType.SelectedItem, common.comboPair).Value
                ' Check boxes are stored as "Y" when ticked and as an empty string otherwise; the
                ' same convention is used for the other inactive and mandatory flags below.
                If chkRunInactive.Checked = True Then
                    sInactive = "Y"
                Else
                    sInactive = ""
                End If
                If chkOnline.Checked = True Then
                    sBookInactive = "Y"
                Else
                    sBookInactive = ""
                End If
                ' sMsg is reused to hold the quoted run group taken from the group combo's
                ' selected item.
                sMsg = common.fn_Quotes(Trim(cmbRunGroup.SelectedItem))
                common.pr_begin_transaction()
                Select Case pAction
                    Case Is = "Add"
                        ' On Add, run_spec_no is written as -1 and the checked species go to
                        ' tblrunspec below; Modify leaves run_spec_no untouched.
                        common.fn_sql_write("insert into tblrun (run_code,run_max_no, run_spec_no,run_rs_no,run_rt_no,run_group,run_inactive,run_online) values ('" + common.fn_Quotes(txtRunCode.Text) + "'," + CStr(udRunMaxNo.Value) + ", -1," + _
                                            CStr(lRsNo) + "," + _
                                            CStr(lRtNo) + "," + _
                                            "'" + sMsg + "'," + _
                                            "'" + sInactive + "'," + _
                                            "'" + sBookInactive + "'" + ")")
                        pKey = common.fn_GetIdentity()
                    Case Is = "Modify"
                        common.fn_sql_write("update tblrun set run_code='" + common.fn_Quotes(txtRunCode.Text) + "'," + _
                                            "run_max_no=" + CStr(udRunMaxNo.Value) + "," + _
                                            "run_rs_no=" + CStr(lRsNo) + "," + _
                                            "run_rt_no=" + CStr(lRtNo) + "," + _
                                            "run_group='" + sMsg + "'," + _
                                            "run_inactive='" + sInactive + "'," + _
                                            "run_online='" + sBookInactive + "'" + _
                                            " where run_no =" + CStr(pKey))
                End Select

                ' Species links are replaced wholesale: every tblrunspec row for the run is
                ' deleted and one row is inserted per ticked species. On Add, pKey already holds
                ' the new run number from fn_GetIdentity, so the links attach to the new run. The
                ' whole sequence shares one transaction with the run write.
                common.fn_sql_write("delete from tblrunspec where rsp_run_no=" + CStr(pKey))
                For I = 0 To lstSpecies.Items.Count - 1
                    If lstSpecies.Items(I).CheckState = System.Windows.Forms.CheckState.Checked Then
                        common.fn_sql_write("insert into tblrunspec (rsp_run_no, rsp_spec_no) values (" + CStr(pKey) + ", " & CType(lstSpecies.Items(I).Value, common.comboPair).Value & ")")
                    End If
                Next
                common.pr_commit_transaction()

            Case Is = "tblcolour"
                Select Case pAction
                    Case Is = "Add"
                        common.fn_sql_write("insert into tblcolour (col_desc) values ('" + common.fn_Quotes(txtColour.Text) + "')")
                        pKey = common.fn_GetIdentity()
                    Case Is = "Modify"
                        common.fn_sql_write("update tblcolour set col_desc='" + common.fn_Quotes(txtColour.Text) + "' where col_no =" + CStr(pKey))
                End Select

            Case Is = "tblruntype"
                Select Case pAction
                    Case Is = "Add"
                        common.fn_sql_write("insert into tblruntype (rt_desc) values ('" + common.fn_Quotes(txtRunType.Text) + "')")
                        pKey = common.fn_GetIdentity()
                    Case Is = "Modify"
                        common.fn_sql_write("update tblruntype set rt_desc='" + common.fn_Quotes(txtRunType.Text) + "' where rt_no =" + CStr(pKey))
                End Select

            Case Is = "tblrunclosed"
                Select Case pAction
                    Case Is = "Add"
                        ' The closure dates are formatted by common.fn_SQLdate, the same helper
                        ' the overlap query used, so the stored values match the range that was
                        ' checked.
                        common.fn_sql_write("insert into tblrunclosed (rc_run_no, rc_start_date, rc_end_date) values (" & _
                                            CType(cmbRunCode.SelectedItem, common.comboPair).Value & _
                                            "," & common.fn_SQLdate(dtpClosedFrom.DateTime) & _
                                            "," & common.fn_SQLdate(dtpClosedTo.DateTime) & ")")
                        pKey = common.fn_GetIdentity()
                    Case Is = "Modify"
                        common.fn_sql_write("update tblrunclosed set rc_run_no=" & _
                                            CType(cmbRunCode.SelectedItem, common.comboPair).Value & _
                                            ",rc_start_date=" & common.fn_SQLdate(dtpClosedFrom.DateTime) & _
                                            ",rc_end_date=" & common.fn_SQLdate(dtpClosedTo.DateTime) & _
                                            " where rc_no =" & CStr(pKey))
                End Select

            Case Is = "tbltitle"
                Select Case pAction
                    Case Is = "Add"
                        common.fn_sql_write("insert into tbltitle (title) values ('" + common.fn_Quotes(txtTitle.Text) + "')")
                        pKey = common.fn_GetIdentity()
                    Case Is = "Modify"
                        common.fn_sql_write("update tbltitle set title='" + common.fn_Quotes(txtTitle.Text) + "' where title_no =" + CStr(pKey))
                End Select

            Case Is = "tblservice"
                Dim iPosition As Integer

                If chkInactive.Checked = True Then
                    sInactive = "Y"
                Else
                    sInactive = ""
                End If
                ' fn_dbbktype turns the booking type text into the code stored in srv_bk_type. The
                ' billing type keeps only the first character of the combo text, so an entry whose
                ' text begins with X is stored as X.
                sBookingType = common.fn_dbbktype(cmbBookingType.Text)
                sBillingType = Mid(cmbBillingType.Text, 1, 1)
                Select Case pAction
                    Case Is = "Add"
                        common.pr_begin_transaction()
                        ' New services start at position 0 with an empty srv_report; Modify
                        ' changes neither column.
                        iPosition = 0
                        common.fn_sql_write("insert into tblservice (srv_code,srv_desc,srv_vat_percentage, srv_vat2_percentage, srv_position, srv_report,srv_bk_type, srv_bill_type, srv_inactive) values (" + _
                                            "'" + common.fn_Quotes(txtSrvCode.Text) + "'," + _
                                            "'" + common.fn_Quotes(txtSrvDesc.Text) + "'," + _
                                            common.fn_SQLNum(CDbl(cmbVat.Text)) + "," + _
                                            common.fn_SQLNum(CDbl(cmbVat2.Text)) + "," + _
                                            CStr(iPosition) + ",''," + _
                                            "'" + sBookingType + "'," + _
                                            "'" + sBillingType + "'," + _
                                            "'" + sInactive + "')")
                        pKey = common.fn_GetIdentity()
                        ' On Add the insert, the identity read and the rate synch share one
                        ' transaction, and pr_set_rate_globals runs only after the commit.
                        common.pr_synch_rates()  'to capture new service
                        common.pr_commit_transaction()
                        common.pr_set_rate_globals()  'the new service's billing type counts from its first booking
                    Case Is = "Modify"
                        common.pr_begin_transaction()
                        common.fn_sql_write("update tblservice set srv_code='" + common.fn_Quotes(txtSrvCode.Text) + "'," + _
                                            "srv_desc='" + common.fn_Quotes(txtSrvDesc.Text) + "',srv_inactive='" + sInactive + "',srv_bk_type='" + sBookingType + "'," + _
                                            "srv_bill_type='" + sBillingType + "'," + _
                                            "srv_vat_percentage=" + common.fn_SQLNum(CDbl(cmbVat.Text)) + "," + _
                                            "srv_vat2_percentage=" + common.fn_SQLNum(CDbl(cmbVat2.Text)) + _
                                            " where srv_no =" + CStr(pKey))

                        ' Modify also re-synchs rates and refreshes the globals after the commit,
                        ' because the code, tax rates or booking and billing types shown against
                        ' rates may have changed.
                        common.pr_synch_rates()  'to update rates screen
                        common.pr_commit_transaction()
                        common.pr_set_rate_globals()  'update global array of services for each client
                End Select


            Case Is = "tblinnoculation"
                ' sMsg is reused as the mandatory flag, "Y" or empty, and lSpecNo comes from the
                ' inoculation animal combo checked earlier.
                lSpecNo = CType(cmbInocAnimal.SelectedItem, common.comboPair).Value
                If chkMandatory.Checked = True Then
                    sMsg = "Y"
                Else
                    sMsg = ""
                End If
                Select Case pAction
                    Case Is = "Add"
                        common.fn_sql_write("insert into tblinnoculation (inn_desc,inn_duration_months, inn_spec_no, inn_mandatory) values (" + _
                                            "'" + common.fn_Quotes(txtInnDesc.Text) + "'," + _
                                            CStr(udInnDuration.Value) + "," + _
                                            CStr(lSpecNo) + ",'" + _
                                            sMsg + "')")
                        pKey = common.fn_GetIdentity()
                    Case Is = "Modify"
                        common.fn_sql_write("update tblinnoculation set inn_desc='" + common.fn_Quotes(txtInnDesc.Text) + "'," + _
                                            "inn_duration_months=" + CStr(udInnDuration.Value) + _
                                            ",inn_spec_no=" + CStr(lSpecNo) + ",inn_mandatory='" + sMsg + _
                                            "' where inn_no =" + CStr(pKey))
                End Select

            Case Is = "tblvatrate"
                Select Case pAction
                    Case Is = "Add"
                        common.fn_sql_write("insert into tblvatrate (vat_code,vat_desc,vat_percentage) values ('" + common.fn_Quotes(txtVatCode.Text) + "','" + common.fn_Quotes(txtVatDesc.Text) + "'," + common.fn_SQLNum(CDbl(txtVatPercentage.Text)) + ")")
                        pKey = common.fn_GetIdentity()
                    Case Is = "Modify"
                        common.fn_sql_write("update tblvatrate set vat_code='" + common.fn_Quotes(txtVatCode.Text) + "',vat_desc='" + common.fn_Quotes(txtVatDesc.Text) + "',vat_percentage=" + common.fn_SQLNum(CDbl(txtVatPercentage.Text)) + " where vat_no =" + CStr(pKey))
                End Select

            Case Is = "tblextra"
                Select Case pAction
                    Case Is = "Add"
                        common.fn_sql_write("insert into tblextra (ex_desc,ex_net_amt,ex_vat_percentage,ex_vat2_percentage) values (" + _
                                            "'" + common.fn_Quotes(txtExtraDesc.Text) + "'," + _
                                            common.fn_SQLNum(CDbl(txtExtraNetAmt.Text)) + "," + _
                                            common.fn_SQLNum(CDbl(cmbExVat.Text)) + "," + _
                                            common.fn_SQLNum(CDbl(cmbExVat2.Text)) + _
                                            ")")
                        pKey = common.fn_GetIdentity()
                    Case Is = "Modify"
                        common.fn_sql_write("update tblextra set ex_desc='" + common.fn_Quotes(txtExtraDesc.Text) + "',ex_net_amt=" + _
                                            common.fn_SQLNum(CDbl(txtExtraNetAmt.Text)) + ",ex_vat_percentage=" + _
                                            common.fn_SQLNum(CDbl(cmbExVat.Text)) + ",ex_vat2_percentage=" + _
                                            common.fn_SQLNum(CDbl(cmbExVat2.Text)) + _
                                            " where ex_no =" + CStr(pKey))
                End Select

            Case Is = "tblfeed"
                lSpecNo = CType(cmbFeedAnimal.SelectedItem, common.comboPair).Value

                Select Case pAction
                    Case Is = "Add"
                        common.fn_sql_write("insert into tblfeed (fd_feedtype,fd_spec_no) values (" + _
                                            "'" + common.fn_Quotes(txtFeedType.Text) + "'," + _
                                             CStr(lSpecNo) + ")")
                        pKey = common.fn_GetIdentity()
                    Case Is = "Modify"
                        common.fn_sql_write("update tblfeed set fd_feedtype='" + common.fn_Quotes(txtFeedType.Text) + "'," + _
                                            "fd_spec_no=" + CStr(lSpecNo) + " where fd_no =" + CStr(pKey))
                End Select


            Case Is = "tblmsword"
                sDispScreens = ""
                ' Each ticked screen adds one character whose code is that item's comboPair value,
                ' so ticked items with values 65 and 67 give "AC". An empty string means no
                ' screens are ticked.
                For I = 0 To lstMSWScreens.Items.Count - 1
                    If lstMSWScreens.Items(I).CheckState = System.Windows.Forms.CheckState.Checked Then
                        sDispScreens = sDispScreens + Chr(CType(lstMSWScreens.Items(I).Value, common.comboPair).Value)
                    End If
                Next

                Select Case pAction
                    Case Is = "Add"
                        common.fn_sql_write("insert into tblmsword (msw_name, msw_desc, msw_locations, msw_path) values (" + _
                                            "'" + common.fn_Quotes(txtMswName.Text) + "'," + _
                                            "'" + common.fn_Quotes(txtMswDesc.Text) + "'," + _
                                            "'" + sDispScreens + "','" + _
                                            common.fn_Quotes(txtMswPath.Text) + "')")
                        pKey = common.fn_GetIdentity()
                    Case Is = "Modify"
                        common.fn_sql_write("update tblmsword set msw_name='" + common.fn_Quotes(txtMswName.Text) + "'," + _
                                            "msw_desc='" + common.fn_Quotes(txtMswDesc.Text) + "'," + _
                                            "msw_locations='" + sDispScreens + "'," + _
                                            "msw_path='" + common.fn_Quotes(txtMswPath.Text) + "' where msw_no =" + CStr(pKey))
                End Select

            Case Is = "tblrtf"
                sDispScreens = ""
                ' The same one-character-per-screen string is built from the RTF screen list.
                For I = 0 To lstRTFScreens.Items.Count - 1
                    If lstRTFScreens.Items(I).CheckState = System.Windows.Forms.CheckState.Checked Then
                        sDispScreens = sDispScreens + Chr(CType(lstRTFScreens.Items(I).Value, common.comboPair).Value)
                    End If
                Next

                Select Case pAction
                    Case Is = "Add"
                        common.fn_sql_write("insert into tblrtf (rtf_name, rtf_desc, rtf_locations, rtf_path) values (" + _
                                            "'" + common.fn_Quotes(txtRTFName.Text) + "'," + _
                                            "'" + common.fn_Quotes(txtRTFDesc.Text) + "','" + _
                                            sDispScreens + "','" + _
                                            common.fn_Quotes(txtRTFPath.Text) + "' )")
                        pKey = common.fn_GetIdentity()
                    Case Is = "Modify"
                        common.fn_sql_write("update tblrtf set rtf_name='" + common.fn_Quotes(txtRTFName.Text) + "'," + _
                                            "rtf_desc='" + common.fn_Quotes(txtRTFDesc.Text) + "'," + _
                                            "rtf_locations='" + sDispScreens + "'," + _
                                            "rtf_path='" + common.fn_Quotes(txtRTFPath.Text) + "' where rtf_no =" + CStr(pKey))
                End Select

            Case Is = "tblemailtemplate"
                sDispScreens = ""
                ' Template screens use the same encoding, and the result is stored in
                ' et_locations.
                For I = 0 To lstTemplateScreens.Items.Count - 1
                    If lstTemplateScreens.Items(I).CheckState = System.Windows.Forms.CheckState.Checked Then
                        sDispScreens = sDispScreens + Chr(CType(lstTemplateScreens.Items(I).Value, common.comboPair).Value)
                    End If
                Next

                Select Case pAction
                    Case Is = "Add"
                        common.fn_sql_write("insert into tblemailtemplate (et_name, et_desc, et_locations) values (" + _
                                            "'" + common.fn_Quotes(txtTemplateName.Text) + "'," + _
                                            "'" + common.fn_Quotes(txtTemplateDesc.Text) + "','" + _
                                            sDispScreens + "' )")
                        pKey = common.fn_GetIdentity()
                    Case Is = "Modify"
                        common.fn_sql_write("update tblemailtemplate set et_name='" + common.fn_Quotes(txtTemplateName.Text) + "'," + _
                                            "et_desc='" + common.fn_Quotes(txtTemplateDesc.Text) + "'," + _
                                            "et_locations='" + sDispScreens + "' where et_no =" + CStr(pKey))
                End Select


            Case Is = "tbluser"
                Select Case pAction
                    Case Is = "Add"
                        ' The password is trimmed before preferences.fn_encode_password encodes
                        ' it. A status of "OK" is stored as an empty u_state, and any other status
                        ' text as "I". Modify rewrites name, password, timeout and state but
                        ' leaves u_init as stored.
                        common.fn_sql_write("insert into tbluser (u_init, u_name, u_password, u_state, u_timeout) values ('" + common.fn_Quotes(txtInitials.Text) + "','" + common.fn_Quotes(txtName.Text) + "','" + preferences.fn_encode_password(Trim(txtPassword.Text)) + "','" & IIf(cmbStatus.Text = "OK", "", "I") & "'" & "," & udTimeout.Value & ")")
                        pKey = common.fn_GetIdentity()
                    Case Is = "Modify"
                        common.fn_sql_write("update tbluser set u_name='" + common.fn_Quotes(txtName.Text) + "',u_password='" + preferences.fn_encode_password(Trim(txtPassword.Text)) + "',u_timeout=" + CStr(udTimeout.Value) + ",u_state='" & IIf(cmbStatus.Text = "OK", "", "I") & "' where u_no =" & CStr(pKey))
                End Select

            Case Is = "tblpayment"
                ' dSurAmount is the surcharge share for the current booking, and dSurTotal the sum
                ' of the shares already written, so the last booking can take the rounding
                ' remainder of dSurcharge.
                Dim dSurAmount As Double = 0
                Dim dSurTotal As Double = 0
                Dim dRate As Double
                Dim vPayment As New ArrayList

                common.pr_begin_transaction()
                Select Case pAction
                    Case Is = "Add"

                        ' dRate is the fraction of the total due that this payment covers. For
                        ' example, paying 50 against pAmountToPay of 100 gives 0.5. With nothing
                        ' due, the rate is set to 1 so the apportion branch passes amounts through
                        ' unchanged.
                        If pAmountToPay = 0 Then
                            dRate = 1  ' amount to pay is zero, so rate doesn't matter
                        Else
                            dRate = CDbl(txtPmtAmt.Text) / pAmountToPay  'apportion based on ration amount paying and total amount
                        End If
                        dPayments = 0
                        ' Bookings are processed from the highest index down to index 0, which
                        ' takes whatever is left. Example: amounts due of 30, 50 and 20 at indexes
                        ' 0, 1 and 2, a payment of 50 and a surcharge of 1.00. Apportioned, index
                        ' 2 gets 10 and 0.20, index 1 gets 25 and 0.50, and index 0 gets 50 - 35 =
                        ' 15 and 1.00 - 0.70 = 0.30.
                        For I = vBkNo.Count - 1 To 0 Step -1
                            iBkNo = vBkNo(I)
                            If I = 0 Then
                                ' Taking the remainder, rather than a computed share, at index 0
                                ' makes the written amounts sum exactly to the amount typed,
                                ' whatever rounding the earlier shares had.
                                vAmount = CDbl(txtPmtAmt.Text) - dPayments
                                dSurAmount = dSurcharge - dSurTotal  'round up
                            Else
                                If optPayment.EditValue = "apportion" Then
                                    ' Each share is the amount due times dRate, rounded to two
                                    ' places, and its surcharge is the same fraction of dSurcharge
                                    ' as the share is of the whole payment.
                                    vAmount = vAmounts(I) * dRate  'apportion payment based on amount due
                                    vAmount = System.Math.Round(vAmount, 2)
                                    dSurAmount = dSurcharge * (vAmount / CDbl(txtPmtAmt.Text))
                                Else
                                    ' Otherwise each booking is paid in full until the money runs
                                    ' out. With the example above, index 2 takes 20 and index 1
                                    ' would take 50, but 20 + 50 exceeds 50, so it gets 30. That
                                    ' leaves 0 for index 0, whose surcharge remainder is also 0
                                    ' after 0.40 and 0.60.
                                    vAmount = vAmounts(I)  'amount due for oldest bookings
                                    If (dPayments + vAmount) > CDbl(txtPmtAmt.Text) Then
                                        vAmount = CDbl(txtPmtAmt.Text) - dPayments
                                    End If
                                    dSurAmount = dSurcharge * (vAmount / CDbl(txtPmtAmt.Text))
                                End If
                            End If
                            dPayments = dPayments + vAmount
                            ' Each surcharge share is rounded to two places before it is added to
                            ' dSurTotal. The remainder at index 0 therefore makes up the
                            ' difference, and the shares sum to dSurcharge.
                            dSurAmount = System.Math.Round(dSurAmount, 2)
                            dSurTotal = dSurTotal + dSurAmount
                            ' vPayment records every share in loop order, zeros included, so its
                            ' first entry belongs to the highest booking index; the email loop
                            ' below relies on this order.
                            vPayment.Add(vAmount)
                            ' A zero share writes no payment row and triggers no audit or
                            ' paid-amount update for that booking; it still counts as handled in
                            ' dPayments.
                            If vAmount <> 0 Then
                                common.fn_sql_write("insert into tblpayment (pay_bk_no,pay_cust_no,pay_date,pay_amount,pay_surcharge,pay_total,pay_type,pay_ref) values (" + _
                                           CStr(iBkNo) + "," + _
                                            CStr(iCustNo) + ", " + _
                                            common.fn_SQLdate(dtpPmt.DateTime) + " ," + _
                                            common.fn_SQLNum(vAmount) + " ," + _
                                            common.fn_SQLNum(dSurAmount) + " ," + _
                                            common.fn_SQLNum(vAmount + dSurAmount) + ",'" + _
                                            common.fn_Quotes(cmbPayType.Text) + "','" + _
                                            common.fn_Quotes(cmbPayRef.Text) + "')")

                                ' pKey ends up as the identity of the last payment row inserted,
                                ' which, when index 0 received money, is the row for index 0.
                                pKey = common.fn_GetIdentity()
                                common.pr_audit(iBkNo, "P", "A", vAmount, "1970-01-01", "1970-01-01")
                                common.pr_update_booking_paid_amt(iBkNo)
                            End If
                        Next

                    Case Is = "Modify"
                        ' On Modify the single payment row keyed by pKey is rewritten with the
                        ' whole amount and the current dSurcharge, with pay_total as their sum.
                        ' The audit and paid-amount refresh use iBkNo.
                        common.fn_sql_write("update tblpayment set pay_date= " + common.fn_SQLdate(dtpPmt.DateTime) + " ,pay_amount=" + common.fn_SQLNum(CDbl(txtPmtAmt.Text)) + " ,pay_surcharge=" + common.fn_SQLNum(dSurcharge) + " ,pay_total=" + common.fn_SQLNum(CDbl(txtPmtAmt.Text) + dSurcharge) + ",pay_type='" + common.fn_Quotes(cmbPayType.Text) + "',pay_ref='" + common.fn_Quotes(cmbPayRef.Text) + "' where pay_no =" + CStr(pKey))
                        common.pr_audit(iBkNo, "P", "M", CDbl(txtPmtAmt.Text), "1970-01-01", "1970-01-01")
                        common.pr_update_booking_paid_amt(iBkNo)
                End Select

                ' The booking status changes only when the new-status combo is visible, editable
                ' and has a selection. The update runs inside the payment transaction, before the
                ' commit.
                If cmbBkStatusNew.Visible And cmbBkStatusNew.Properties.ReadOnly = False And cmbBkStatusNew.SelectedIndex > -1 Then
                    Dim sNewStatus As String
                    sNewStatus = cmbBkStatusNew.EditValue
                    If pAction = "Add" Then
                        ' On Add the status change is aimed at vBkNo(0), the first booking in the
                        ' list; on Modify iBkNo is used as it stands.
                        iBkNo = vBkNo(0)  'ensure booking refers to the current booking not the last
                    End If
                    common.fn_sql_write("update tblbooking set bk_status='" + common.fn_Quotes(sNewStatus) + "' where bk_no=" + CStr(iBkNo))
                End If

                common.pr_commit_transaction()

                ' The last-customer setting and the cash drawer call run after the commit, for
                ' both Add and Modify.
                common.pr_set_last_customer(iCustNo)
                common.pr_opencashdrawer()

                If pAction = "Add" Then
                    'notify clients of new payment
                    For I = vBkNo.Count - 1 To 0 Step -1
                        If vPayment(vBkNo.Count - 1 - I) <> 0 Then
                            reports.pr_auto_email("Payment Added", vBkNo(I), iCustNo)
                        End If
                    Next

                Else
                    reports.pr_auto_email("Payment Modified", iBkNo, iCustNo)

                End If

            Case Is = "tblpaymentref"
                Select Case pAction
                    Case Is = "Add"
                        common.fn_sql_write("insert into tblpaymentref (pr_desc) values ('" + common.fn_Quotes(txtPayRefText.Text) + "')")

                        pKey = common.fn_GetIdentity()
                    Case Is = "Modify"
                        common.fn_sql_write("update tblpaymentref set pr_desc='" + common.fn_Quotes(txtPayRefText.Text) + "' where pr_no =" + CStr(pKey))
                End Select

            Case Is = "tblpaymenttype"
                Select Case pAction
                    Case Is = "Add"
                        common.fn_sql_write("insert into tblpaymenttype (pt_desc) values ('" + common.fn_Quotes(txtCategory.Text) + "')")
                        pKey = common.fn_GetIdentity()
                    Case Is = "Modify"
                        common.fn_sql_write("update tblpaymenttype set pt_desc='" + common.fn_Quotes(txtCategory.Text) + "' where pt_no =" + CStr(pKey))
                        ' When the renamed payment type matches the value held in that preference
                        ' slot, the slot is set to the new name and the preferences are saved, so
                        ' the preference follows the rename.
                        If sOrigPayType = preferences.gPrefs(119) Then
                            preferences.gPrefs(119) = txtCategory.Text  ' preference stores a payment type code
                            preferences.pr_write_prefs()
                        End If
                        ' Surcharge rows refer to payment types by their text, so the rename is
                        ' carried into tblsurcharge by replacing the old text, kept in
                        ' sOrigPayType, with the new one.
                        common.fn_sql_write("update tblsurcharge set sur_pay_type='" + common.fn_Quotes(txtCategory.Text) + "' where sur_pay_type ='" + common.fn_Quotes(sOrigPayType) + "'")
                End Select

            Case Is = "tblsurcharge"
                Select Case pAction

                    Case Is = "Add"
                        ' The radio group decides the surcharge kind: "Amount" is stored as "A"
                        ' and any other choice as "P". Both the percentage and the amount are
                        ' stored whichever kind is chosen.
                        common.fn_sql_write("insert into tblsurcharge (sur_pay_type, sur_type, sur_percentage, sur_amount, sur_desc) values ('" + common.fn_Quotes(cmbSurPayType.Text) + "', '" & _
                                            IIf(RadioGroup1.EditValue = "Amount", "A", "P") & "', " & _
                                            common.fn_SQLNum(CDbl(txtSurPercent.Text)) & ", " & common.fn_SQLNum(CDbl(txtSurAmount.Text)) & ", '" & _
                                            common.fn_Quotes(txtSurDesc.Text) & "' )")

                        pKey = common.fn_GetIdentity()
                    Case Is = "Modify"
                        common.fn_sql_write("update tblsurcharge set sur_pay_type='" + common.fn_Quotes(cmbSurPayType.Text) + "', sur_type='" & _
                                            IIf(RadioGroup1.EditValue = "Amount", "A", "P") & "', sur_amount=" & common.fn_SQLNum(CDbl(txtSurAmount.Text)) & ", sur_percentage=" & common.fn_SQLNum(CDbl(txtSurPercent.Text)) & ", sur_desc='" & common.fn_Quotes(txtSurDesc.Text) & "' " & " where sur_no =" & CStr(pKey))
                End Select


            Case Is = "tblsource"
                Select Case pAction
                    Case Is = "Add"
                        common.fn_sql_write("insert into tblsource (src_desc) values ('" + common.fn_Quotes(txtSrcDesc.Text) + "')")
                        pKey = common.fn_GetIdentity()
                    Case Is = "Modify"
                        common.fn_sql_write("update tblsource set src_desc='" + common.fn_Quotes(txtSrcDesc.Text) + "' where src_no =" + CStr(pKey))
                End Select

            Case Is = "tblpickup"
                ' Only the exact text "per Booking" gives rate type "B"; any other charge type
                ' text is stored as "P". sBookingType is reused here to hold that code.
                If cmbRateType.Text = "per Booking" Then
                    sBookingType = "B"
                Else
                    sBookingType = "P"
                End If

                If chkZoneInactive.Checked = True Then
                    sInactive = "Y"
                Else
                    sInactive = ""
                End If
                Select Case pAction
                    Case Is = "Add"
                        common.fn_sql_write("insert into tblpickup (pickup_zonecode, pickup_rate, pickup_ratetype, pickup_inactive) values ('" + common.fn_Quotes(txtZoneCode.Text) + "'," + common.fn_SQLNum(CDbl(txtRate.Text)) + ",'" + sBookingType + "','" + sInactive + "')")
                        pKey = common.fn_GetIdentity()
                    Case Is = "Modify"
                        common.fn_sql_write("update tblpickup set pickup_zonecode='" + common.fn_Quotes(txtZoneCode.Text) + "',pickup_rate=" + common.fn_SQLNum(CDbl(txtRate.Text)) + ",pickup_ratetype='" + sBookingType + "',pickup_inactive='" + sInactive + "' where pickup_no =" + CStr(pKey))
                End Select


            Case Is = "tblpickupstatus"
                Select Case pAction
                    Case Is = "Add"
                        common.fn_sql_write("insert into tblpickupstatus (ps_status) values ('" + common.fn_Quotes(txtCategory.Text) + "')")
                        pKey = common.fn_GetIdentity()
                    Case Is = "Modify"
                        common.fn_sql_write("update tblpickupstatus set ps_status='" + common.fn_Quotes(txtCategory.Text) + "' where ps_no=" + CStr(pKey))
                End Select

            Case Is = "tbltraining"
                Select Case pAction
                    Case Is = "Add"
                        common.fn_sql_write("insert into tbltraining (tr_name, tr_duration, tr_places) values ('" + common.fn_Quotes(txtCourse.Text) + "'," + CStr(udDuration.Value) + "," + CStr(udPlaces.Value) + ")")
                        pKey = common.fn_GetIdentity()
                    Case Is = "Modify"
                        common.fn_sql_write("update tbltraining set tr_name='" + common.fn_Quotes(txtCourse.Text) + "',tr_duration=" + CStr(udDuration.Value) + ",tr_places=" + CStr(udPlaces.Value) + " where tr_no =" + CStr(pKey))
                End Select

            Case Is = "tbllocation"
                Select Case pAction
                    Case Is = "Add"
                        common.fn_sql_write("insert into tbllocation (loc_name) values ('" + common.fn_Quotes(txtLocName.Text) + "')")
                        pKey = common.fn_GetIdentity()
                    Case Is = "Modify"
                        common.fn_sql_write("update tbllocation set loc_name='" + common.fn_Quotes(txtLocName.Text) + "'  where loc_no =" + CStr(pKey))
                End Select

            Case Is = "tblclub"
                Select Case pAction
                    Case Is = "Add"
                        ' The club time is formatted as 24-hour "HH:mm", so 2:05 PM is stored as
                        ' "14:05". The day is stored as the combo's text.
                        common.fn_sql_write("insert into tblclub (club_name, club_day, club_time, club_places) values ('" + common.fn_Quotes(txtClubName.Text) + "','" + common.fn_Quotes(cmbClubDay.Text) + "','" + String.Format("{0:HH:mm}", dtpClubTime.EditValue) + "'," + CStr(udClubPlaces.Value) + ")")
                        pKey = common.fn_GetIdentity()
                    Case Is = "Modify"
                        common.fn_sql_write("update tblclub set club_name='" + common.fn_Quotes(txtClubName.Text) + "',club_day='" + common.fn_Quotes(cmbClubDay.Text) + "',club_time='" + String.Format("{0:HH:mm}", dtpClubTime.EditValue) + "',club_places=" + CStr(udClubPlaces.Value) + " where club_no =" + CStr(pKey))
                End Select

            Case Is = "tblresource"
                If chkResInactive.Checked = True Then
                    sInactive = "Y"
                Else
                    sInactive = ""
                End If
                Select Case pAction
                    Case Is = "Add"
                        ' On Add, pString1 supplies res_bk_type. Modify does not change that
                        ' column, so a resource keeps the booking type it was created with.
                        common.fn_sql_write("insert into tblresource (res_desc, res_bk_type, res_start_time, res_end_time, res_max, res_day, res_inactive) values ('" + common.fn_Quotes(txtResourceName.Text) + "','" + common.fn_Quotes(pString1) + "','" + String.Format("{0:HH:mm}", dtpStartTime.EditValue) + "','" + String.Format("{0:HH:mm}", dtpEndTime.EditValue) + "'," + CStr(udResPlaces.Value) + ",'" + common.fn_Quotes(cmbResDay.Text) + "','" + sInactive + "')")
                        pKey = common.fn_GetIdentity()
                    Case Is = "Modify"
                        common.fn_sql_write("update tblresource set res_desc='" + common.fn_Quotes(txtResourceName.Text) + "',res_start_time='" + String.Format("{0:HH:mm}", dtpStartTime.EditValue) + "',res_end_time='" + String.Format("{0:HH:mm}", dtpEndTime.EditValue) + "',res_day='" + common.fn_Quotes(cmbResDay.Text) + "',res_max=" + CStr(udResPlaces.Value) + ",res_inactive='" + sInactive + "' where res_no =" + CStr(pKey))
                End Select

            Case Is = "tblsms"
                Dim sTrigger As String = ""
                ' iDays is inferred as a String, so the spin value goes into the SQL as plain text
                ' with no quotes.
                Dim iDays = CStr(spinAutoDays.Value)
                If chkAutoSMS.Checked = True Then
                    ' Combo indexes 1 to 4 map to fixed trigger codes, and any other index,
                    ' including 0 or no selection, gives "bs". With automatic sending unticked,
                    ' the trigger is stored empty, although the days value is still written.
                    Select Case cmbAutoSend.SelectedIndex
                        Case 1
                            sTrigger = "be"
                        Case 2
                            sTrigger = "as"
                        Case 3
                            sTrigger = "ae"
                        Case 4
                            sTrigger = "ac"
                        Case Else
                            sTrigger = "bs"
                    End Select
                End If

                ' The booking type is converted through fn_dbbktype even when automatic sending is
                ' off; validation only requires a selection when it is on.
                sBookingType = common.fn_dbbktype(cmbBookingTypeSMS.Text)
                Select Case pAction
                    Case Is = "Add"
                        common.fn_sql_write("insert into tblsms (sms_code, sms_text, sms_auto_days, sms_auto_trigger, sms_bk_type) values ('" + common.fn_Quotes(txtSMSCode.Text) + "','" + common.fn_Quotes(txtSMSText.Text) + "'," & iDays & ",'" & sTrigger & "','" & sBookingType & "')")
                        pKey = common.fn_GetIdentity()
                    Case Is = "Modify"
                        common.fn_sql_write("update tblsms set sms_code='" + common.fn_Quotes(txtSMSCode.Text) + "',sms_text='" + common.fn_Quotes(txtSMSText.Text) + "',sms_auto_days=" & iDays & ",sms_auto_trigger='" & sTrigger & "',sms_bk_type='" & sBookingType & "' where sms_no=" & CStr(pKey))
                End Select

            Case Is = "tblcomments"
                Select Case pAction
                    Case Is = "Add"
                        common.fn_sql_write("insert into tblcomments (comm_code, comm_text) values ('" + common.fn_Quotes(txtCommentsCode.Text) + "','" + common.fn_Quotes(txtCommentsText.Text) + "')")
                        pKey = common.fn_GetIdentity()
                    Case Is = "Modify"
                        common.fn_sql_write("update tblcomments set comm_code='" + common.fn_Quotes(txtCommentsCode.Text) + "',comm_text='" + common.fn_Quotes(txtCommentsText.Text) + "' where comm_no=" + CStr(pKey))
                End Select

            Case Is = "tblcustom"
                Select Case pAction
                    Case Is = "Modify"
                        'this is the Modify bit...
                        sMsg = ""
                        ' On Modify the screen list is encoded with one character per ticked item,
                        ' built from each item's comboPair value, and stored in custom_locations2
                        ' along with the name.
                        For I = 0 To lstScreens.Items.Count - 1
                            If lstScreens.Items(I).CheckState = System.Windows.Forms.CheckState.Checked Then
                                sMsg = sMsg + Chr(CType(lstScreens.Items(I).Value, common.comboPair).Value)
                            End If
                        Next
                        common.fn_sql_write("update tblcustom set custom_name='" + common.fn_Quotes(txtCustomName.Text) + "', custom_locations2='" + sMsg + "' where custom_no=" + CStr(pKey))
                End Select

            Case Is = "tbltranslate"
                Select Case pAction
                    Case Is = "Add"
                        ' Convert.ToString turns a missing match selection into an empty string,
                        ' so trans_match is stored as '' rather than causing an error.
                        common.fn_sql_write("insert into tbltranslate (trans_match, trans_from, trans_to) values ('" & common.fn_Quotes(Convert.ToString(cmbMatch.SelectedItem)) & "','" & common.fn_Quotes(txtTransFrom.Text) & "','" & common.fn_Quotes(txtTransTo.Text) & "')")
                        pKey = common.fn_GetIdentity()
                    Case Is = "Modify"
                        common.fn_sql_write("update tbltranslate set trans_match='" & common.fn_Quotes(Convert.ToString(cmbMatch.SelectedItem)) & "'," & "trans_from='" & common.fn_Quotes(txtTransFrom.Text) & "'," & "trans_to='" & common.fn_Quotes(txtTransTo.Text) & "' " & "where trans_no=" & CStr(pKey))
                End Select

            Case Is = "tblscoretype"
                Select Case pAction
                    Case Is = "Add"
                        common.fn_sql_write("insert into tblscoretype (st_desc) values ('" + common.fn_Quotes(txtCategory.Text) + "')")

                        pKey = common.fn_GetIdentity()
                    Case Is = "Modify"
                        common.fn_sql_write("update tblscoretype set st_desc='" + common.fn_Quotes(txtCategory.Text) + "' where st_no=" + CStr(pKey))
                End Select

            Case Is = "tblscorevalue"
                ' The score type number is read from the combo's comboPair before either branch,
                ' so both Add and Modify write the currently selected type.
                Dim iScoreTypeNo As Integer = CType(cmbScoreType.SelectedItem, common.comboPair).Value

                Select Case pAction
                    Case Is = "Add"
                        common.fn_sql_write("insert into tblscorevalue (sv_st_no,sv_desc,sv_value) values (" + CStr(iScoreTypeNo) + ",'" + common.fn_Quotes(txtScoreValue.Text) + "'," + CStr(udScoreValue.Value) + ")")

                        pKey = common.fn_GetIdentity()
                    Case Is = "Modify"
                        common.fn_sql_write("update tblscorevalue set sv_desc='" + common.fn_Quotes(txtScoreValue.Text) + "',sv_value=" + CStr(udScoreValue.Value) + ",sv_st_no=" + CStr(iScoreTypeNo) + " where sv_no=" + CStr(pKey))
                End Select

            Case Is = "tblscoreresult"
                Select Case pAction
                    Case Is = "Add"
                        common.fn_sql_write("insert into tblscoreresult (sr_desc, sr_min, sr_max) values ('" + common.fn_Quotes(txtScoreResult.Text) + "'," + CStr(udMinScoreResult.Value) + "," + CStr(udMaxScoreResult.Value) + ")")

                        pKey = common.fn_GetIdentity()
                    Case Is = "Modify"
                        common.fn_sql_write("update tblscoreresult set sr_desc='" + common.fn_Quotes(txtScoreResult.Text) + "',sr_min=" + CStr(udMinScoreResult.Value) + ",sr_max=" + CStr(udMaxScoreResult.Value) + " where sr_no =" + CStr(pKey))
                End Select

        End Select

        ' Only on Add is the new key handed back through gParamKey; on Modify, pKey already
        ' identifies the edited record.
        If pAction = "Add" Then
            gParamKey = pKey
        End If
        ' Setting DialogResult closes a dialog shown modally and reports OK to the caller; the
        ' early exits above skip this line and leave the dialog open.
        Me.DialogResult = DialogResult.OK

    End Sub

#End Region


End Class
End Namespace
