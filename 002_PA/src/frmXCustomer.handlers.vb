Namespace PA
Partial Public Class frmXCustomer
    Inherits DevExpress.XtraEditors.XtraForm

    Dim oSaveTrans As OleDb.OleDbTransaction

    'like fn_sql_write, with the values of the ? place holders of sSQL passed in order, inside the save's transaction
    Private Function fn_sql_write_param(ByVal sSQL As String, ByVal ParamArray aValues() As Object) As Object
        Dim oCmd As New OleDb.OleDbCommand

        If gConn.State <> ConnectionState.Open Then gConn.Open()
        oCmd.Connection = gConn
        oCmd.CommandType = CommandType.Text
        oCmd.CommandText = sSQL
        oCmd.Transaction = oSaveTrans
        For i As Integer = 0 To UBound(aValues)
            oCmd.Parameters.AddWithValue("p" & i, aValues(i))
        Next
        If Mid(sSQL, 1, 6) = "select" Then Return oCmd.ExecuteScalar()
        Return oCmd.ExecuteNonQuery()
    End Function

    ''' <summary>
    ''' Inserts a new customer (Add, AddOnline) or updates the one shown (Modify) with every field
    ''' of the form, then rewrites its document list. gParamKey holds the customer number after.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim iSrcNo As Integer = 0
        Dim iPickupNo As Integer = 0
        Dim sStatus As String = ""
        Dim sRefOnInv As String = ""
        Dim aValues() As Object

        If Trim(txtSurname.Text) = "" Then
            MsgBox("Please enter a surname.", MsgBoxStyle.Critical)
            tab.SelectedTabPageIndex = 0
            txtSurname.Focus()
            Exit Sub
        End If

        If cmbSource.SelectedIndex >= 0 Then
            If CType(cmbSource.SelectedItem, comboPair).Value > 0 Then iSrcNo = CType(cmbSource.SelectedItem, comboPair).Value
        End If
        If cmbPickup.SelectedIndex >= 0 Then
            If CType(cmbPickup.SelectedItem, comboPair).Value > 0 Then iPickupNo = CType(cmbPickup.SelectedItem, comboPair).Value
        End If
        ' Hide and alert share cust_status; hide wins when both are ticked.
        If chkHide.Checked Then
            sStatus = "H"
        ElseIf chkAlert.Checked Then
            sStatus = "A"
        End If
        If cmbCustRef.SelectedIndex = 1 Then
            sRefOnInv = "S"
        ElseIf cmbCustRef.SelectedIndex = 2 Then
            sRefOnInv = "P"
        End If

        ' The order of the values follows the column list of both statements below.
        aValues = New Object() {IIf(cmbTitle.SelectedIndex >= 0 AndAlso CType(cmbTitle.SelectedItem, comboPair).Value = -99, "", cmbTitle.Text), txtForename.Text, txtSurname.Text, txtCompany.Text,
                                txtAddr1.Text, txtAddr2.Text, txtAddr2a.Text, txtAddr2b.Text, txtCounty.Text, txtPostcode.Text,
                                txtPhone1.Text, txtPhone2.Text, txtMobile.Text, txtMobile2.Text, txtEmail1.Text, txtEmail2.Text,
                                txtCustom1.Text, txtCustom2.Text, txtCustom3.Text, txtCustom4.Text, txtCustom5.Text, txtCustom6.Text, txtCustom7.Text, txtCustom8.Text, txtCustom9.Text,
                                iSrcNo, iPickupNo,
                                txtContactName.Text, txtContactTelno.Text, txtContactTelno2.Text, txtContactAddr.Text, txtContactEmail.Text, txtContactEmail2.Text,
                                txtContact2Name.Text, txtContact2Telno.Text, txtContact2Telno2.Text, txtContact2Addr.Text, txtContact2Email.Text, txtContact2Email2.Text,
                                txtWarning.Text, txtCustRef.Text, CDbl(Val(txtDiscPercent.EditValue)),
                                IIf(chkNoPromotion.Checked, "Y", ""), sStatus, sRefOnInv, CInt(iCustRecommendNo),
                                IIf(cmbDeposit.SelectedIndex = 1, "Y", ""), IIf(cmbAccess.SelectedIndex = 1, "Y", ""), txtNotes.Text}

        If gConn.State <> ConnectionState.Open Then gConn.Open()
        oSaveTrans = gConn.BeginTransaction()
        Try
            If pAction = "Modify" Then
                ReDim Preserve aValues(UBound(aValues) + 1)
                aValues(UBound(aValues)) = pKey
                fn_sql_write_param("update tblcustomer set cust_title=?, cust_forename=?, cust_surname=?, cust_company_name=?, " &
                                   "cust_addr1=?, cust_addr2=?, cust_addr2a=?, cust_addr2b=?, cust_addr3=?, cust_postcode=?, " &
                                   "cust_telno_home=?, cust_telno_work=?, cust_telno_mobile=?, cust_telno_mobile2=?, cust_email=?, cust_email2=?, " &
                                   "cust_custom1=?, cust_custom2=?, cust_custom3=?, cust_custom4=?, cust_custom5=?, cust_custom6=?, cust_custom7=?, cust_custom8=?, cust_custom9=?, " &
                                   "cust_src_no=?, cust_pickup_no=?, " &
                                   "cust_contact_name=?, cust_contact_telno=?, cust_contact_telno2=?, cust_contact_addr=?, cust_contact_email=?, cust_contact_email2=?, " &
                                   "cust_contact2_name=?, cust_contact2_telno=?, cust_contact2_telno2=?, cust_contact2_addr=?, cust_contact2_email=?, cust_contact2_email2=?, " &
                                   "cust_warning=?, cust_ref=?, cust_discount=?, " &
                                   "cust_nopromotion=?, cust_status=?, cust_ref_on_inv=?, cust_recommend_no=?, " &
                                   "cust_nodeposit=?, cust_noaccess=?, cust_notes=? where cust_no=?", aValues)
            Else
                ReDim Preserve aValues(UBound(aValues) + 1)
                aValues(UBound(aValues)) = Today
                fn_sql_write_param("insert into tblcustomer (cust_title, cust_forename, cust_surname, cust_company_name, " &
                                   "cust_addr1, cust_addr2, cust_addr2a, cust_addr2b, cust_addr3, cust_postcode, " &
                                   "cust_telno_home, cust_telno_work, cust_telno_mobile, cust_telno_mobile2, cust_email, cust_email2, " &
                                   "cust_custom1, cust_custom2, cust_custom3, cust_custom4, cust_custom5, cust_custom6, cust_custom7, cust_custom8, cust_custom9, " &
                                   "cust_src_no, cust_pickup_no, " &
                                   "cust_contact_name, cust_contact_telno, cust_contact_telno2, cust_contact_addr, cust_contact_email, cust_contact_email2, " &
                                   "cust_contact2_name, cust_contact2_telno, cust_contact2_telno2, cust_contact2_addr, cust_contact2_email, cust_contact2_email2, " &
                                   "cust_warning, cust_ref, cust_discount, " &
                                   "cust_nopromotion, cust_status, cust_ref_on_inv, cust_recommend_no, " &
                                   "cust_nodeposit, cust_noaccess, cust_notes, cust_create_date) " &
                                   "values (?,?,?,?, ?,?,?,?,?,?, ?,?,?,?,?,?, ?,?,?,?,?,?,?,?,?, ?,?, ?,?,?,?,?,?, ?,?,?,?,?,?, ?,?,?, ?,?,?,?, ?,?,?,?)", aValues)
                pKey = fn_sql_write_param("select @@identity")
            End If

            ' The document list is written again as the grid shows it.
            fn_sql_write_param("delete from tblcustdocument where cd_cust_no=?", pKey)
            For i As Integer = 0 To viewDocs.RowCount - 1
                If viewDocs.GetRowCellValue(i, "cd_desc") & "" <> "" Or viewDocs.GetRowCellValue(i, "cd_path") & "" <> "" Then
                    fn_sql_write_param("insert into tblcustdocument (cd_cust_no, cd_desc, cd_path) values (?,?,?)", pKey, viewDocs.GetRowCellValue(i, "cd_desc") & "", viewDocs.GetRowCellValue(i, "cd_path") & "")
                End If
            Next

            oSaveTrans.Commit()
        Catch ex As Exception
            oSaveTrans.Rollback()
            MsgBox("The customer could not be saved." & vbCrLf & ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        Call pr_set_last_customer(pKey)
        bSaved = True
        gParamKey = pKey
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub txtDiscPercent_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtDiscPercent.Validating
        If Val(txtDiscPercent.EditValue) < 0 Or Val(txtDiscPercent.EditValue) > 100 Then
            MsgBox("Please enter a discount between 0 and 100 percent.", MsgBoxStyle.Information)
            e.Cancel = True
        End If
    End Sub

#Region "pets"

    Private Sub mnuAdd_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAdd.ItemClick
        If Not fn_access_allowed(access_index.C_ACCESS_PETS_EDIT, True) Then Exit Sub
        ' A pet needs its owner's number, so a new customer is saved first.
        If pKey = 0 Then
            MsgBox("Please save the customer before adding pets.", MsgBoxStyle.Information)
            Exit Sub
        End If
        If frmXPetDetails.ShowDialog("Add", pKey) = Windows.Forms.DialogResult.OK Then
            pr_load_pets()
            fn_find_row(viewPets, "pet_no", gParamKey)
        End If
    End Sub

    Private Sub mnuModify_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuModify.ItemClick
        If viewPets.SelectedRowsCount = 0 Then Exit Sub
        If Not fn_access_allowed(access_index.C_ACCESS_PETS_EDIT, True) Then Exit Sub
        Dim iPetNo As Integer = viewPets.GetFocusedRowCellValue("pet_no")
        If frmXPetDetails.ShowDialog("Modify", pKey, iPetNo) = Windows.Forms.DialogResult.OK Then
            pr_load_pets()
            fn_find_row(viewPets, "pet_no", iPetNo)
        End If
    End Sub

    Private Sub mnuRemove_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuRemove.ItemClick
        If viewPets.SelectedRowsCount = 0 Then Exit Sub
        If Not fn_access_allowed(access_index.C_ACCESS_PETS_DELETE, True) Then Exit Sub
        If fn_delete("tblpet", "pet_no", viewPets.GetFocusedRowCellValue("pet_no")) = vbOK Then
            pr_load_pets()
        End If
    End Sub

    Private Sub viewPets_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles viewPets.RowCellClick
        If e.Clicks = 2 Then
            mnuModify_ItemClick(sender, Nothing)
        End If
    End Sub

    Private Sub viewPets_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles viewPets.RowCellStyle
        ' A pet warning shows in bold red.
        If e.Column.FieldName = "pet_warning" Then
            If e.CellValue & "" <> "" Then
                e.Appearance.Font = New Font(e.Appearance.Font, FontStyle.Bold)
                e.Appearance.ForeColor = Color.Red
            End If
        End If
    End Sub

    Private Sub viewPets_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles viewPets.RowStyle
        ' Deceased pets are greyed out.
        If e.RowHandle >= 0 Then
            If viewPets.GetRowCellValue(e.RowHandle, "pet_deceased") & "" = "Y" Then
                e.Appearance.ForeColor = Color.Gray
            End If
        End If
    End Sub

#End Region

    Private Sub viewDocs_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles viewDocs.CustomDrawCell
        ' A document path that cannot be found is drawn in red.
        If e.Column.FieldName = "cd_path" Then
            If e.CellValue & "" <> "" AndAlso Not System.IO.File.Exists(e.CellValue) Then
                e.Appearance.ForeColor = Color.Red
            End If
        End If
    End Sub

End Class
End Namespace
