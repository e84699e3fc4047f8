' Checks whether the record being added or edited in this lookup-table editor would duplicate an
' existing row, before the caller saves it. The form-level pTable picks the column and the input
' control to compare, pAction decides whether the record being edited is left out of the check,
' and pKey identifies that record. The function builds one count query, runs it through
' common.fn_GetCount and reports a duplicate to the user with a message box. fnSurchargeValueSQL
' turns the surcharge amount or percentage into a numeric SQL literal for that query.
Imports DevExpress.XtraEditors.Controls
Imports PA.common
Imports DevExpress.Utils

Namespace PA
Partial Public Class frmXSystemEdit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Data Manipulation"

    ''' <summary>
    ''' Returns True only when the count query finds no matching row. It returns False when a match
    ''' exists, and also when pTable is not one of the handled tables.
    ''' </summary>
    Private Function fnCheckUnique() As Boolean

        Dim sSQL As String
        Dim pCount As Integer
        Dim pSpecies As Integer
        ' The result starts as False so that the early Exit Function for an unknown table returns
        ' False.
        fnCheckUnique = False
        ' Only the prefix is built here. Each Case below must finish the WHERE clause for its
        ' table, because the query is incomplete without it.
        sSQL = "select count(*) from " & pTable & " where "
        Select Case pTable
            ' Text keys match without regard to case or surrounding spaces. The column is wrapped
            ' by fn_SQLlowercase and the input goes through Trim and LCase, so " Dog " matches a
            ' stored "DOG". The input also passes through fn_Quotes before it is placed inside the
            ' quotes.
            Case "tblspecies" : sSQL = sSQL & fn_SQLlowercase("spec_desc") & " = '" & fn_Quotes(LCase(Trim(txtAnimal.Text))) & "'"
            Case "tblbillcategory" : sSQL = sSQL & fn_SQLlowercase("billcat_desc") & " = '" & fn_Quotes(LCase(Trim(txtCategory.Text))) & "'"
            ' Weight is compared as a number through fn_SQLInt, with no lowercasing. txtCategory
            ' is the same input used for bill category, payment type, pickup status and score
            ' type.
            Case "tblweight" : sSQL = sSQL & "weight_max = " & fn_SQLInt(txtCategory.Text) & " "
            Case "tblrunsize" : sSQL = sSQL & fn_SQLlowercase("rs_desc") & " = '" & fn_Quotes(LCase(Trim(txtCategory.Text))) & "'"
            ' A breed name only has to be unique within its species, so "Terrier" may exist under
            ' two species. A species must be selected in cmbAnimal, because its comboPair Value is
            ' read directly.
            Case "tblbreed" : pSpecies = CType(cmbAnimal.SelectedItem, comboPair).Value : sSQL = sSQL & fn_SQLlowercase("breed_desc") & " = '" & fn_Quotes(LCase(Trim(txtBreed.Text))) & "'" : sSQL = sSQL & " and (breed_spec_no = " & pSpecies & ")"
            Case "tblrun" : sSQL = sSQL & fn_SQLlowercase("run_code") & " = '" & fn_Quotes(LCase(Trim(txtRunCode.Text))) & "'"
            Case "tblcolour" : sSQL = sSQL & fn_SQLlowercase("col_desc") & " = '" & fn_Quotes(LCase(Trim(txtColour.Text))) & "'"
            Case "tbltitle" : sSQL = sSQL & fn_SQLlowercase("title") & " = '" & fn_Quotes(LCase(Trim(txtTitle.Text))) & "'"
            Case "tblruntype" : sSQL = sSQL & fn_SQLlowercase("rt_desc") & " = '" & fn_Quotes(LCase(Trim(txtRunType.Text))) & "'"
            Case "tblservice" : sSQL = sSQL & fn_SQLlowercase("srv_code") & " = '" & fn_Quotes(LCase(Trim(txtSrvCode.Text))) & "'"
            Case "tblinnoculation" : sSQL = sSQL & fn_SQLlowercase("inn_desc") & " = '" & fn_Quotes(LCase(Trim(txtInnDesc.Text))) & "'"
            Case "tblvatrate" : sSQL = sSQL & fn_SQLlowercase("vat_code") & " = '" & fn_Quotes(LCase(Trim(txtVatCode.Text))) & "'"
            Case "tblextra" : sSQL = sSQL & fn_SQLlowercase("ex_desc") & " = '" & fn_Quotes(LCase(Trim(txtExtraDesc.Text))) & "'"
            Case "tbluser" : sSQL = sSQL & fn_SQLlowercase("u_init") & " = '" & fn_Quotes(LCase(Trim(txtInitials.Text))) & "'"
            Case "tblmsword" : sSQL = sSQL & fn_SQLlowercase("msw_name") & " = '" & fn_Quotes(LCase(Trim(txtMswName.Text))) & "'"
            Case "tblrtf" : sSQL = sSQL & fn_SQLlowercase("rtf_name") & " = '" & fn_Quotes(LCase(Trim(txtRTFName.Text))) & "'"
            Case "tblemailtemplate" : sSQL = sSQL & fn_SQLlowercase("et_name") & " = '" & fn_Quotes(LCase(Trim(txtTemplateName.Text))) & "'"
            ' Feed types follow the same rule as breeds: they are unique per species, and a
            ' species must be selected in cmbFeedAnimal.
            Case "tblfeed" : pSpecies = CType(cmbFeedAnimal.SelectedItem, comboPair).Value : sSQL = sSQL & fn_SQLlowercase("fd_feedtype") & " = '" & fn_Quotes(LCase(Trim(txtFeedType.Text))) & "'" : sSQL = sSQL & " and (fd_spec_no = " & pSpecies & ")"
            Case "tblpaymentref" : sSQL = sSQL & fn_SQLlowercase("pr_desc") & " = '" & fn_Quotes(LCase(Trim(txtPayRefText.Text))) & "'"
            Case "tblpaymenttype" : sSQL = sSQL & fn_SQLlowercase("pt_desc") & " = '" & fn_Quotes(LCase(Trim(txtCategory.Text))) & "'"
            Case "tblsource" : sSQL = sSQL & fn_SQLlowercase("src_desc") & " = '" & fn_Quotes(LCase(Trim(txtSrcDesc.Text))) & "'"
            Case "tblpickup" : sSQL = sSQL & fn_SQLlowercase("pickup_zonecode") & " = '" & fn_Quotes(LCase(Trim(txtZoneCode.Text))) & "'"
            Case "tblpickupstatus" : sSQL = sSQL & fn_SQLlowercase("ps_status") & " = '" & fn_Quotes(LCase(Trim(txtCategory.Text))) & "'"
            Case "tbltraining" : sSQL = sSQL & fn_SQLlowercase("tr_name") & " = '" & fn_Quotes(LCase(Trim(txtCourse.Text))) & "'"
            Case "tbllocation" : sSQL = sSQL & fn_SQLlowercase("loc_name") & " = '" & fn_Quotes(LCase(Trim(txtLocName.Text))) & "'"
            Case "tblclub" : sSQL = sSQL & fn_SQLlowercase("club_name") & " = '" & fn_Quotes(LCase(Trim(txtClubName.Text))) & "'"
            ' The resource description is unique only among rows whose res_bk_type equals
            ' pString1.
            Case "tblresource" : sSQL = sSQL & fn_SQLlowercase("res_desc") & " = '" & fn_Quotes(LCase(Trim(txtResourceName.Text))) & "'" : sSQL = sSQL & " and res_bk_type ='" & fn_Quotes(pString1) & "' "
            Case "tblsms" : sSQL = sSQL & fn_SQLlowercase("sms_code") & " = '" & fn_Quotes(LCase(Trim(txtSMSCode.Text))) & "'"
            Case "tblcomments" : sSQL = sSQL & fn_SQLlowercase("comm_code") & " = '" & fn_Quotes(LCase(Trim(txtCommentsCode.Text))) & "'"
            Case "tblcustom" : sSQL = sSQL & fn_SQLlowercase("custom_name") & " = '" & fn_Quotes(LCase(Trim(txtCustomName.Text))) & "'"
            Case "tbltranslate" : sSQL = sSQL & fn_SQLlowercase("trans_from") & " = '" & fn_Quotes(LCase(Trim(txtTransFrom.Text))) & "'"
            ' A surcharge counts as a duplicate only when the pay type description, the kind
            ' (amount or percentage) and the value all match. A pay type must be selected in
            ' cmbSurPayType.
            Case "tblsurcharge" : sSQL = sSQL & fn_SQLlowercase("sur_pay_type") & " = '" & fn_Quotes(LCase(Trim(CType(cmbSurPayType.SelectedItem, comboPair).Description))) & "'"
                ' Any RadioGroup1 value other than "Amount" is treated as a percentage. For
                ' example, an amount of 2.5 adds " and sur_type='A'  and sur_amount=2.5 ".
                If RadioGroup1.EditValue = "Amount" Then
                    sSQL = sSQL & " and sur_type='A' "
                    sSQL = sSQL & " and sur_amount=" & fnSurchargeValueSQL(txtSurAmount.EditValue) & " "
                Else
                    sSQL = sSQL & " and sur_type='P' "
                    sSQL = sSQL & " and sur_percentage=" & fnSurchargeValueSQL(txtSurPercent.EditValue) & " "
                End If
            Case "tblscoretype" : sSQL = sSQL & fn_SQLlowercase("st_desc") & " = '" & fn_Quotes(LCase(Trim(txtCategory.Text))) & "'"

            ' No query runs for an unknown table. Because the result is False, the caller treats
            ' the record as not unique.
            Case Else
                MsgBox("Unrecognised table in fnCheckUnique (" & pTable & ")", MsgBoxStyle.Critical)
                Exit Function
        End Select

        ' When modifying, the record's own row is excluded, so saving it with an unchanged value
        ' is not flagged. For example, editing spec_no 5 named "Dog" adds "and (spec_no <> 5)",
        ' and the count is 0 unless another row is also "Dog". Add mode has no exclusion. pKey is
        ' inserted without quotes, so it must be numeric.
        If pAction = "Modify" Then
            Select Case pTable
                ' Every table handled in the first Select has a matching exclusion here on its key
                ' column.
                Case "tblspecies" : sSQL = sSQL & " and (spec_no <> " & pKey & ")"
                Case "tblbillcategory" : sSQL = sSQL & " and (billcat_no <> " & pKey & ")"
                Case "tblweight" : sSQL = sSQL & " and (weight_no <> " & pKey & ")"
                Case "tblrunsize" : sSQL = sSQL & " and (rs_no <> " & pKey & ")"
                Case "tblbreed" : sSQL = sSQL & " and (breed_no <> " & pKey & ")"
                Case "tblrun" : sSQL = sSQL & " and (run_no <> " & pKey & ")"
                Case "tblcolour" : sSQL = sSQL & " and (col_no <> " & pKey & ")"
                Case "tbltitle" : sSQL = sSQL & " and (title_no <> " & pKey & ")"
                Case "tblruntype" : sSQL = sSQL & " and (rt_no <> " & pKey & ")"
                Case "tblservice" : sSQL = sSQL & " and (srv_no <> " & pKey & ")"
                Case "tblinnoculation" : sSQL = sSQL & " and (inn_no <> " & pKey & ")"
                Case "tblvatrate" : sSQL = sSQL & " and (vat_no <> " & pKey & ")"
                Case "tblextra" : sSQL = sSQL & " and (ex_no <> " & pKey & ")"
                Case "tbluser" : sSQL = sSQL & " and (u_no <> " & pKey & ")"
                Case "tblmsword" : sSQL = sSQL & " and (msw_no <> " & pKey & ")"
                Case "tblrtf" : sSQL = sSQL & " and (rtf_no <> " & pKey & ")"
                Case "tblemailtemplate" : sSQL = sSQL & " and (et_no <> " & pKey & ")"
                Case "tblfeed" : sSQL = sSQL & " and (fd_no <> " & pKey & ")"
                Case "tblpaymentref" : sSQL = sSQL & " and (pr_no <> " & pKey & ")"
                Case "tblpaymenttype" : sSQL = sSQL & " and (pt_no <> " & pKey & ")"
                Case "tblsource" : sSQL = sSQL & " and (src_no <> " & pKey & ")"
                Case "tblpickup" : sSQL = sSQL & " and (pickup_no <> " & pKey & ")"
                Case "tblpickupstatus" : sSQL = sSQL & " and (ps_no <> " & pKey & ")"
                Case "tbltraining" : sSQL = sSQL & " and (tr_no <> " & pKey & ")"
                Case "tbllocation" : sSQL = sSQL & " and (loc_no <> " & pKey & ")"
                Case "tblclub" : sSQL = sSQL & " and (club_no <> " & pKey & ")"
                Case "tblresource" : sSQL = sSQL & " and (res_no <> " & pKey & ")"
                Case "tblsms" : sSQL = sSQL & " and (sms_no <> " & pKey & ")"
                Case "tblcomments" : sSQL = sSQL & " and (comm_no <> " & pKey & ")"
                Case "tblcustom" : sSQL = sSQL & " and (custom_no <> " & pKey & ")"
                Case "tbltranslate" : sSQL = sSQL & " and (trans_no <> " & pKey & ")"
                Case "tblsurcharge" : sSQL = sSQL & " and (sur_no <> " & pKey & ")"

                Case "tblscoretype" : sSQL = sSQL & " and (st_no <> " & pKey & ")"
            End Select

        End If


        ' common.fn_GetCount runs the assembled query, and its result is the number of conflicting
        ' rows.
        pCount = common.fn_GetCount(sSQL)

        ' Any count above zero blocks the save: the user sees the message and the function returns
        ' False.
        If pCount > 0 Then
            fnCheckUnique = False
            MsgBox("The record you are trying to insert or modify already exists.", MsgBoxStyle.Critical)

        Else
            fnCheckUnique = True
        End If

    End Function

    ''' <summary>
    ''' Turns a surcharge editor's EditValue into text that can be placed in SQL without quotes.
    ''' Nothing, DBNull, or a value that does not parse as a Decimal becomes the literal NULL.
    ''' </summary>
    Private Function fnSurchargeValueSQL(ByVal pValue As Object) As String
        Dim dValue As Decimal
        ' Convert.ToString and Decimal.TryParse both use the current culture, so a value that is
        ' already a Decimal survives the round trip even where the decimal separator is a comma.
        If pValue Is Nothing OrElse IsDBNull(pValue) OrElse Not Decimal.TryParse(Convert.ToString(pValue), dValue) Then Return "NULL"
        ' The invariant culture always writes '.' as the separator, so 2,5 entered in a comma
        ' locale becomes 2.5 in the SQL text.
        Return dValue.ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function


#End Region

End Class
End Namespace
