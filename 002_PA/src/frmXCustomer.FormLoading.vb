' Opens, fills and closes the customer details dialog, in either add mode or modify mode. The
' ShowDialog overloads store the action and key in pAction and pKey before the base dialog runs,
' and the Load handler reads both. For "Add" or "AddOnline" it sets up blank defaults; for
' "Modify" it fills the controls from tblcustomer through pr_load_data, which then loads the pets,
' bookings, adhocs, payments and documents. The postcode buttons and the address list boxes use
' the same three-way choice of lookup, driven by fn_country_code and gPrefs(13). Closing the form
' saves the form and grid layouts that Load restored.
Namespace PA
Partial Public Class frmXCustomer
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Add-style entry point; pKey is reset to 0 so the Load handler never sees a key left over
    ''' from an earlier use of this form instance.
    ''' </summary>
    Public Overloads Function ShowDialog(ByVal ipAction As String) As System.Windows.Forms.DialogResult
        pAction = ipAction
        pKey = 0
        Return MyBase.ShowDialog()
    End Function
    ''' <summary>
    ''' Modify-style entry point; pAction and pKey must be assigned before MyBase.ShowDialog,
    ''' because the Load handler it triggers reads them straight away.
    ''' </summary>
    Public Overloads Function ShowDialog(ByVal ipAction As String, ByVal ipKey As Integer) As System.Windows.Forms.DialogResult
        pAction = ipAction
        pKey = ipKey
        Return MyBase.ShowDialog()
    End Function

    ''' <summary>
    ''' When bSaved is True, Cancel still returns OK and copies pKey into gParamKey, so the caller
    ''' can still learn which customer record was saved.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        If bSaved Then
            gParamKey = pKey
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' Builds a postal block with one line for the name, then one line per non-empty address field.
    ''' Example: title "Mr", forename "A", no surname, Addr1 "1 Road" gives "Mr A " trimmed to "Mr
    ''' A" plus CRLF, then "1 Road" plus CRLF.
    ''' </summary>
    Private Sub btnClipboard_Click(sender As Object, e As EventArgs) Handles btnClipboard.Click
        Dim aString As String = ""

        If cmbTitle.Text <> "" Then
            aString = Trim(cmbTitle.Text) + " "
        End If
        If txtForename.Text <> "" Then
            aString = aString + Trim(txtForename.Text) + " "
        End If
        If txtSurname.Text <> "" Then
            ' The name line ends after the surname, or after the title or forename when there is
            ' no surname, so the first address line always starts on a line of its own.
            aString = aString + Trim(txtSurname.Text) + vbCrLf
        ElseIf aString <> "" Then
            aString = RTrim(aString) + vbCrLf
        End If
        If txtAddr1.Text <> "" Then
            aString = aString + Trim(txtAddr1.Text) + vbCrLf
        End If
        If txtAddr2.Text <> "" Then
            aString = aString + Trim(txtAddr2.Text) + vbCrLf
        End If
        If txtAddr2a.Text <> "" Then
            aString = aString + Trim(txtAddr2a.Text) + vbCrLf
        End If
        If txtAddr2b.Text <> "" Then
            aString = aString + Trim(txtAddr2b.Text) + vbCrLf
        End If
        If txtCounty.Text <> "" Then
            aString = aString + Trim(txtCounty.Text) + vbCrLf
        End If
        If txtPostcode.Text <> "" Then
            aString = aString + Trim(txtPostcode.Text) + vbCrLf
        End If
        ' The Trim test also treats text made only of spaces as empty, so such a block reports
        ' "Nothing to copy" rather than copying blank lines.
        If Trim(aString) = "" Then
            MsgBox("Nothing to copy !", vbInformation + vbOKOnly)
            Exit Sub
        Else
            pr_clipboard_settext(aString)
        End If

    End Sub

    Private Sub btnEmail_Click(sender As Object, e As EventArgs) Handles btnEmail1.Click
        pr_run_email(txtEmail1.Text, txtEmail2.Text, pKey)
    End Sub

    ''' <summary>
    ''' Lookup order: Australian installs use pr_Xsearch_AUS; otherwise a non-empty gPrefs(13)
    ''' selects pr_search_worldaddress, and only when it is empty is pr_Xsearch_paf used. The list
    ''' box is shown only when retflag comes back False.
    ''' </summary>
    Private Sub btnPostcode_Click(sender As Object, e As EventArgs) Handles btnPostcode.Click
        Dim retflag As Boolean
        Try
            If fn_country_code() = "AUS" Then
                pr_Xsearch_AUS(Me, lbAddress, txtPostcode.Text, retflag)
                If retflag = False Then
                    lbAddress.Visible = True
                End If
            Else
                If gPrefs(13) <> "" Then
                    pr_search_worldaddress(lbAddress, txtPostcode.Text, retflag)
                    If retflag = False Then
                        lbAddress.Visible = True
                    End If
                Else
                    pr_Xsearch_paf(lbAddress, txtPostcode.Text, retflag)
                    If retflag = False Then
                        lbAddress.Visible = True
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox("Error looking up postcode - please try again." & vbCrLf & vbCrLf & "Error message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' InputBox returns "" both for Cancel and for an empty entry, so both cases leave without
    ''' running a lookup; results go to lbContactAddress rather than the main address list.
    ''' </summary>
    Private Sub btnContactPostcode_Click(sender As Object, e As EventArgs) Handles btnContactPostcode.Click
        Dim aPostcode As String
        Dim retflag As Boolean

        aPostcode = InputBox("Please enter a postcode and press OK.", "Postcode Search")

        If aPostcode = "" Then
            Exit Sub
        End If

        Try
            If fn_country_code() = "AUS" Then
                pr_Xsearch_AUS(Me, lbContactAddress, aPostcode, retflag)
                If retflag = False Then
                    lbContactAddress.Visible = True
                End If
            Else
                If gPrefs(13) <> "" Then
                    pr_search_worldaddress(lbContactAddress, aPostcode, retflag)
                    If retflag = False Then
                        lbContactAddress.Visible = True
                    End If
                Else
                    pr_Xsearch_paf(lbContactAddress, aPostcode, retflag)
                    If retflag = False Then
                        lbContactAddress.Visible = True
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox("Error looking up postcode - please try again." & vbCrLf & vbCrLf & "Error message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same flow as the first contact lookup, but it fills lbContact2Address for the second
    ''' contact.
    ''' </summary>
    Private Sub btnContact2Postcode_Click(sender As Object, e As EventArgs) Handles btnContact2Postcode.Click
        Dim aPostcode As String
        Dim retflag As Boolean

        aPostcode = InputBox("Please enter a postcode and press OK.", "Postcode Search")

        If aPostcode = "" Then
            Exit Sub
        End If

        Try
            If fn_country_code() = "AUS" Then
                pr_Xsearch_AUS(Me, lbContact2Address, aPostcode, retflag)
                If retflag = False Then
                    lbContact2Address.Visible = True
                End If
            Else
                If gPrefs(13) <> "" Then
                    pr_search_worldaddress(lbContact2Address, aPostcode, retflag)
                    If retflag = False Then
                        lbContact2Address.Visible = True
                    End If
                Else
                    pr_Xsearch_paf(lbContact2Address, aPostcode, retflag)
                    If retflag = False Then
                        lbContact2Address.Visible = True
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox("Error looking up postcode - please try again." & vbCrLf & vbCrLf & "Error message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Layouts are saved with the same empty key that the Load handler passes to pr_load_grid, so
    ''' each grid restores what was saved here.
    ''' </summary>
    Private Sub frmXCustomer_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        pr_save_form(Me)
        pr_save_grid(Me, viewDocs, "")
        pr_save_grid(Me, viewAdhocs, "")
        pr_save_grid(Me, viewBookings, "")
        pr_save_grid(Me, viewPayments, "")
        pr_save_grid(Me, viewPets, "")

        MyBase.Dispose()

    End Sub

    ''' <summary>
    ''' The combos are filled before pr_load_data runs, because it selects source and pickup entries
    ''' by searching the items already in those combos.
    ''' </summary>
    Private Sub frmCustomer_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        pr_load_form(Me)
        pr_load_grid(Me, viewDocs, "")
        pr_load_grid(Me, viewAdhocs, "")
        pr_load_grid(Me, viewBookings, "")
        pr_load_grid(Me, viewPayments, "")
        pr_load_grid(Me, viewPets, "")

        ' The list box is placed exactly over the address fields, from the top of Addr1 to the
        ' bottom of Postcode. Example: Addr1.Top 100 and Postcode.Bottom 260 give a height of 160.
        lbAddress.Left = txtAddr1.Left
        lbAddress.Top = txtAddr1.Top
        lbAddress.Height = txtPostcode.Bottom - txtAddr1.Top
        lbAddress.Width = txtAddr1.Width


        ' The contact list boxes cover the span from each contact name field down to the bottom of
        ' its address field in the same way.
        lbContactAddress.Left = txtContactName.Left
        lbContactAddress.Top = txtContactName.Top
        lbContactAddress.Height = txtContactAddr.Bottom - txtContactName.Top
        lbContactAddress.Width = txtContactName.Width

        lbContact2Address.Left = txtContact2Name.Left
        lbContact2Address.Top = txtContact2Name.Top
        lbContact2Address.Height = txtContact2Addr.Bottom - txtContact2Name.Top
        lbContact2Address.Width = txtContact2Name.Width

        If fn_country_code() = "AUS" Then
            ' A doubled ampersand shows one literal "&" in the label instead of marking a mnemonic
            ' key.
            lblAddr1.Text = "Street && No."
            ' Right-aligns lblAddr1 with lblSuburb: the new Left is lblSuburb's right edge minus
            ' lblAddr1's own width.
            lblAddr1.Left = lblSuburb.Left + lblSuburb.Width - lblAddr1.Width
            lblSuburb.Visible = True
            lblState.Visible = True
            lblCountry.Visible = True
        Else
            lblAddr1.Text = "Address"
            lblSuburb.Visible = False
            lblState.Visible = False
            lblCountry.Visible = False
        End If

        ' Each custom slot passes the same trio of numbers that pr_load_custom_data gets for it in
        ' pr_load_data, so the two lists must be changed together.
        pr_set_custom_field(60, lblCustom1, txtCustom1, chkCustom1, dtpCustom1, 61, 232)
        pr_set_custom_field(62, lblCustom2, txtCustom2, chkCustom2, dtpCustom2, 63, 233)
        pr_set_custom_field(64, lblCustom3, txtCustom3, chkCustom3, dtpCustom3, 65, 234)
        pr_set_custom_field(220, lblCustom4, txtCustom4, chkCustom4, dtpCustom4, 221, 235)
        pr_set_custom_field(222, lblCustom5, txtCustom5, chkCustom5, dtpCustom5, 223, 236)
        pr_set_custom_field(224, lblCustom6, txtCustom6, chkCustom6, dtpCustom6, 225, 237)
        pr_set_custom_field(226, lblCustom7, txtCustom7, chkCustom7, dtpCustom7, 227, 238)
        pr_set_custom_field(228, lblCustom8, txtCustom8, chkCustom8, dtpCustom8, 229, 239)
        pr_set_custom_field(230, lblCustom9, txtCustom9, chkCustom9, dtpCustom9, 231, 240)

        ' Title and source get an extra "<add title>"/"<add source>" item through pr_fill_combo;
        ' pickup is filled without one.
        pr_fill_combo(cmbTitle, "tbltitle", "<add title>", "")
        pr_fill_combo(cmbSource, "tblsource", "<add source>", "")
        pr_PopulateXCombo(cmbPickup, "tblpickup", "")

        If pAction = "Add" Or pAction = "AddOnline" Then
            Me.Text = "Add Customer Details"
            pr_version(Me)
            ' TabPages uses zero-based indexes, so this hides the seventh to tenth pages while the
            ' customer has no record yet.
            tab.TabPages(6).PageVisible = False
            tab.TabPages(7).PageVisible = False
            tab.TabPages(8).PageVisible = False
            tab.TabPages(9).PageVisible = False
            txtDiscPercent.EditValue = 0

            lblAddedDate.Text = String.Format("{0:d}", Today)
            cmbDeposit.SelectedIndex = 0
            cmbAccess.SelectedIndex = 0
            ' In add mode pKey is 0 here, so documents are loaded against key 0.
            pr_load_documents()
        ElseIf pAction = "Modify" Then
            Me.Text = "Modify Customer Details"
            pr_version(Me)
            pr_load_data()
        End If

        ' The balance alert appears only in modify mode with gPrefs(179) set to "Y", and only for
        ' a balance above zero; zero or negative balances show nothing.
        If pAction = "Modify" Then
            If gPrefs(179) = "Y" Then
                Dim iReturn As Double

                iReturn = fn_get_custbal(pKey, -1)
                If iReturn > 0 Then
                    frmXMainMDI.AlertMsg.Show(frmXMainMDI, "PetAdmin", String.Format("Current balance for {0} is {1:c}", txtSurname.Text, iReturn))
                End If
            End If
        End If

        pr_set_icons_16(ImageCollection1)
        ' bLoaded becomes True only after all controls, combos and data have been filled.
        bLoaded = True

    End Sub
    ''' <summary>
    ''' Fills the combo from the reference table, then appends one item with value -99 and the given
    ''' text, so that item is always last in the list.
    ''' </summary>
    Private Sub pr_fill_combo(ByVal cmb As DevExpress.XtraEditors.ComboBoxEdit, ByVal tbl As String, ByVal txt As String, Optional ByVal par As String = "")

        'fill combo from reference table
        Dim aCombo As comboPair

        pr_PopulateXCombo(cmb, tbl, par)
        ' add an extra one at the end
        aCombo = New comboPair(-99, txt)
        cmb.Properties.Items.Add(aCombo)

    End Sub
    ''' <summary>
    ''' Copies the chosen address into the form fields, using the same three-way choice as the
    ''' postcode lookup; the PAF path receives only the selected index. The list is hidden
    ''' afterwards so the fields under it show again.
    ''' </summary>
    Private Sub lbAddress_DoubleClick(sender As Object, e As EventArgs) Handles lbAddress.DoubleClick
        If fn_country_code() = "AUS" Then
            pr_XAUS_bits(lbAddress, Me)
        Else
            If gPrefs(13) <> "" Then
                pr_worldaddress_bits(lbAddress, Me)
            Else
                pr_paf_bits(lbAddress.SelectedIndex, Me)
            End If
        End If
        lbAddress.Visible = False
    End Sub

    ''' <summary>
    ''' There is no PAF branch here. On a non-Australian install with an empty gPrefs(13), aAddress
    ''' stays "", so txtContactAddr keeps its text and the list is still hidden.
    ''' </summary>
    Private Sub lbContactAddress_DoubleClick(sender As Object, e As EventArgs) Handles lbContactAddress.DoubleClick
        Dim aAddress As String = ""

        If fn_country_code() = "AUS" Then
            aAddress = fn_XAUS_bits(lbContactAddress)
        Else
            If gPrefs(13) <> "" Then
                aAddress = fn_crafty_bits(lbContactAddress)
            End If
        End If
        If aAddress <> "" Then
            txtContactAddr.Text = aAddress
        End If
        lbContactAddress.Visible = False
    End Sub

    ''' <summary>
    ''' Same as the first contact handler, but it writes to txtContact2Addr.
    ''' </summary>
    Private Sub lbContact2Address_DoubleClick(sender As Object, e As EventArgs) Handles lbContact2Address.DoubleClick
        Dim aAddress As String = ""

        If fn_country_code() = "AUS" Then
            aAddress = fn_XAUS_bits(lbContact2Address)
        Else
            If gPrefs(13) <> "" Then
                aAddress = fn_crafty_bits(lbContact2Address)
            End If
        End If
        If aAddress <> "" Then
            txtContact2Addr.Text = aAddress
        End If

        lbContact2Address.Visible = False
    End Sub

    ''' <summary>
    ''' Expects pKey to match an existing tblcustomer row. The row is read once and copied field by
    ''' field into the controls, and cust_activity is the only column checked for DBNull.
    ''' </summary>
    Private Sub pr_load_data()
        Dim iReader As OleDb.OleDbDataReader
        iReader = fn_select("select * from tblcustomer where cust_no = " & pKey)
        iReader.Read()

        lblCustNo.Text = pKey
        pr_set_combo_description(cmbTitle, iReader("cust_title"), -9)
        txtForename.Text = iReader("cust_forename")
        txtSurname.Text = iReader("cust_surname")
        txtCompany.Text = iReader("cust_company_name")
        txtAddr1.Text = iReader("cust_addr1")
        txtAddr2.Text = iReader("cust_addr2")
        txtAddr2a.Text = iReader("cust_addr2a")
        txtAddr2b.Text = iReader("cust_addr2b")
        txtCounty.Text = iReader("cust_addr3")
        txtPostcode.Text = iReader("cust_postcode")
        txtPhone1.Text = iReader("cust_telno_home")
        txtPhone2.Text = iReader("cust_telno_work")
        txtMobile.Text = iReader("cust_telno_mobile")
        txtMobile2.Text = iReader("cust_telno_mobile2")
        txtEmail1.Text = iReader("cust_email")
        txtEmail2.Text = iReader("cust_email2")
        lblAddedDate.Text = CDate(iReader("cust_create_date"))
        lblActivity.Text = IIf(IsDBNull(iReader("cust_activity")), "", iReader("cust_activity"))
        pr_load_custom_data(60, iReader("cust_custom1"), txtCustom1, chkCustom1, dtpCustom1, 61, 232)
        pr_load_custom_data(62, iReader("cust_custom2"), txtCustom2, chkCustom2, dtpCustom2, 63, 233)
        pr_load_custom_data(64, iReader("cust_custom3"), txtCustom3, chkCustom3, dtpCustom3, 65, 234)
        pr_load_custom_data(220, iReader("cust_custom4"), txtCustom4, chkCustom4, dtpCustom4, 221, 235)
        pr_load_custom_data(222, iReader("cust_custom5"), txtCustom5, chkCustom5, dtpCustom5, 223, 236)
        pr_load_custom_data(224, iReader("cust_custom6"), txtCustom6, chkCustom6, dtpCustom6, 225, 237)
        pr_load_custom_data(226, iReader("cust_custom7"), txtCustom7, chkCustom7, dtpCustom7, 227, 238)
        pr_load_custom_data(228, iReader("cust_custom8"), txtCustom8, chkCustom8, dtpCustom8, 229, 239)
        pr_load_custom_data(230, iReader("cust_custom9"), txtCustom9, chkCustom9, dtpCustom9, 231, 240)

        ' Clearing the selection first means a source number of 0, or one with no matching item,
        ' leaves the combo empty. Example: cust_src_no 5 matching the item at index 2 selects
        ' index 2.
        cmbSource.SelectedIndex = -1
        If CInt(iReader("cust_src_no")) <> 0 Then
            Dim i As Integer
            For i = 0 To cmbSource.Properties.Items.Count - 1
                If CType(cmbSource.Properties.Items(i), comboPair).Value = CInt(iReader("cust_src_no")) Then
                    cmbSource.SelectedIndex = i
                    Exit For
                End If
            Next
        End If

        ' Pickup uses the same clear-then-linear-search rule on comboPair.Value as source.
        cmbPickup.SelectedIndex = -1
        If CInt(iReader("cust_pickup_no")) <> 0 Then
            Dim i As Integer
            For i = 0 To cmbPickup.Properties.Items.Count - 1
                If CType(cmbPickup.Properties.Items(i), comboPair).Value = CInt(iReader("cust_pickup_no")) Then
                    cmbPickup.SelectedIndex = i
                    Exit For
                End If
            Next
        End If

        txtContactName.Text = iReader("cust_contact_name")
        txtContactTelno.Text = iReader("cust_contact_telno")
        txtContactTelno2.Text = iReader("cust_contact_telno2")
        txtContactAddr.Text = iReader("cust_contact_addr")
        txtContactEmail.Text = iReader("cust_contact_email")
        txtContactEmail2.Text = iReader("cust_contact_email2")

        txtContact2Name.Text = iReader("cust_contact2_name")
        txtContact2Telno.Text = iReader("cust_contact2_telno")
        txtContact2Telno2.Text = iReader("cust_contact2_telno2")
        txtContact2Addr.Text = iReader("cust_contact2_addr")
        txtContact2Email.Text = iReader("cust_contact2_email")
        txtContact2Email2.Text = iReader("cust_contact2_email2")

        txtWarning.Text = iReader("cust_warning")
        txtCustRef.Text = iReader("cust_ref")

        txtDiscPercent.EditValue = iReader("cust_discount")

        ' cust_status holds a single code, "H" or "A", so at most one of Hide and Alert is
        ' checked.
        chkNoPromotion.Checked = IIf(iReader("cust_nopromotion") = "Y", True, False)
        chkHide.Checked = IIf(iReader("cust_status") = "H", True, False)
        chkAlert.Checked = IIf(iReader("cust_status") = "A", True, False)

        ' Maps the stored code to the combo position: "S" gives index 1, "P" gives index 2, and
        ' any other value gives 0.
        If iReader("cust_ref_on_inv") = "S" Then
            cmbCustRef.SelectedIndex = 1
        ElseIf iReader("cust_ref_on_inv") = "P" Then
            cmbCustRef.SelectedIndex = 2
        Else
            cmbCustRef.SelectedIndex = 0
        End If
        ' The recommender number is kept in a field because it is needed after the reader has been
        ' closed.
        iCustRecommendNo = iReader("cust_recommend_no")

        If iReader("cust_nodeposit") = "Y" Then
            cmbDeposit.SelectedIndex = 1
        Else
            cmbDeposit.SelectedIndex = 0
        End If

        If iReader("cust_noaccess") = "Y" Then
            cmbAccess.SelectedIndex = 1
        Else
            cmbAccess.SelectedIndex = 0
        End If

        txtNotes.Text = iReader("cust_notes")

        ' The reader is closed before pr_recommended_by and the child loaders run, since they
        ' issue their own queries.
        iReader.Close()
        ' show recommending customer (if applicable)  
        If iCustRecommendNo <> 0 Then
            pr_recommended_by()
        End If
        pr_load_pets()
        pr_load_bookings()
        pr_load_adhocs()
        pr_load_payments()
        pr_load_documents()

    End Sub

    Private Sub pr_load_pets()
        Dim iQuery As String

        ' Species and breed are joined in the where clause, so a pet with no matching breed or
        ' species row is left out. Rows are sorted by species description, then pet name.
        iQuery = "select pet_no, pet_name, spec_desc, breed_desc, pet_warning, pet_deceased from tblpet, tblbreed, tblspecies where pet_cust_no = " & pKey & " and pet_spec_no = spec_no and pet_breed_no = breed_no order by spec_desc asc, pet_name asc"
        gcPets.DataSource = fn_select_da(iQuery)

    End Sub

End Class
End Namespace
