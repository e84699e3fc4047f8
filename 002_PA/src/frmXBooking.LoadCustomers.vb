' Builds the customer list for the booking search grid. One query creates a SearchRecord in
' custData for each customer who is not hidden and not anonymised. A second query, ordered the
' same way, merges each customer's living pets into those records in a single forward pass. The
' grid columns and search controls are then set up, and pr_display_msfg filters custData into
' arSearch and binds it to the grid. Closing the form stores the search settings and grid layout.
' pr_load_recent adds named customers to the recent-customers combo.
Imports System.Data.OleDb
Imports DevExpress.XtraEditors

Namespace PA
Partial Public Class frmXBooking
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills custData, then configures and refreshes the grid. The pet merge depends on both
    ''' readers being ordered by customer number.
    ''' </summary>
    Private Sub pr_load_data()
        Dim i As Integer = 0
        Dim custCount As Integer = 0
        Dim strSQL As String
        Dim readerCust As OleDbDataReader
        Dim readerPet As OleDbDataReader
        Dim custRecord As SearchRecord
        Dim strCustTelNo As String
        Dim strCustTelNo2 As String

        Cursor = Cursors.WaitCursor

        ' Each address part after cust_addr1 is added only when it is not blank, and gets a ", "
        ' prefix only when some earlier part is not blank. For example, addr1 "", addr2 "High St"
        ' and addr2a "Town" give "High St, Town". The pets column is an empty placeholder. A
        ' customer with no joined pickup row gets pickup_no -1.
        strSQL = "select cust_no, cust_title, cust_surname, cust_forename," &
            " cust_telno_home, cust_telno_mobile, cust_telno_mobile2, '' as pets," &
            " cust_postcode," &
            " cust_addr1 + " & fn_iif("cust_addr2 =''", "''", fn_iif("cust_addr1=''", "cust_addr2", "', ' + cust_addr2")) + " + " & fn_iif("cust_addr2a=''", "''", fn_iif("cust_addr1='' and cust_addr2=''", "cust_addr2a", "', ' + cust_addr2a")) + " + " & fn_iif("cust_addr2b=''", "''", fn_iif("cust_addr1='' and cust_addr2='' and cust_addr2a=''", "cust_addr2b", "', ' + cust_addr2b")) + " + " & fn_iif("cust_addr3=''", "''", fn_iif("cust_addr1='' and cust_addr2='' and cust_addr2a='' and cust_addr2b=''", "cust_addr3", "', ' + cust_addr3")) + " as cust_addr, " &
            " cust_email, cust_email2, cust_warning, cust_status, cust_discount," &
            " cust_custom1, cust_custom2, cust_custom3, cust_custom4, cust_custom5, cust_custom6, cust_custom7, cust_custom8, cust_custom9," &
            " " & fn_isnull("pickup_no", "-1") & " as pickup_no, pickup_zonecode," &
            " cust_notes" &
            " from tblcustomer left outer join tblpickup on tblcustomer.cust_pickup_no = tblpickup.pickup_no" &
            " where cust_status <> 'H' and cust_anonymous_date is null" &
            " order by cust_no "
        readerCust = fn_select(strSQL)
        ' Clearing first means calling this method again rebuilds the list instead of adding
        ' duplicate records.
        custData.Clear()

        While readerCust.Read
            'cust_telno_mobile & cust_telno_mobile2
            'if first mobile blank and second not blank then use second 
            strCustTelNo = readerCust.Item("cust_telno_mobile")
            strCustTelNo2 = readerCust.Item("cust_telno_mobile2")
            ' Combines the two mobile numbers. "0711" and "0722" give "0711" and "0722" on
            ' separate lines. A blank first number with a second number gives just the second
            ' number.
            If strCustTelNo = "" And strCustTelNo2 = "" Then
                'nothing to do
            ElseIf strCustTelNo2 = "" Then
                'nothing to do
            Else
                If strCustTelNo = "" Then
                    strCustTelNo = strCustTelNo2
                Else
                    strCustTelNo = strCustTelNo + vbCrLf + strCustTelNo2
                End If
            End If

            custRecord = New SearchRecord
            custRecord.cust_no = readerCust.Item("cust_no")
            custRecord.cust_title = readerCust.Item("cust_title")
            custRecord.cust_surname = readerCust.Item("cust_surname")
            custRecord.cust_forename = readerCust.Item("cust_forename")
            custRecord.cust_telno_home = readerCust.Item("cust_telno_home")
            custRecord.cust_telno_mobile = readerCust.Item("cust_telno_mobile")
            custRecord.cust_telno_mobile2 = readerCust.Item("cust_telno_mobile2")
            custRecord.cust_postcode = readerCust.Item("cust_postcode")
            custRecord.cust_addr = readerCust.Item("cust_addr")
            custRecord.cust_email = readerCust.Item("cust_email")
            custRecord.cust_email2 = readerCust.Item("cust_email2")
            custRecord.cust_warning = readerCust.Item("cust_warning")
            custRecord.cust_status = readerCust.Item("cust_status")
            custRecord.cust_discount = readerCust.Item("cust_discount")
            custRecord.cust_pickup_no = readerCust.Item("pickup_no")
            ' The left join leaves pickup_zonecode null for customers without a pickup. Null
            ' becomes an empty string.
            custRecord.cust_pickup_zone = IIf(IsDBNull(readerCust.Item("pickup_zonecode")), "", readerCust.Item("pickup_zonecode"))
            custRecord.cust_notes = readerCust.Item("cust_notes")
            ' Each custom field is copied only when its preference flag is "Y". Otherwise it keeps
            ' the SearchRecord default.
            If gPrefs(60) = "Y" Then custRecord.cust_custom1 = readerCust.Item("cust_custom1")
            If gPrefs(62) = "Y" Then custRecord.cust_custom2 = readerCust.Item("cust_custom2")
            If gPrefs(64) = "Y" Then custRecord.cust_custom3 = readerCust.Item("cust_custom3")
            If gPrefs(220) = "Y" Then custRecord.cust_custom4 = readerCust.Item("cust_custom4")
            If gPrefs(222) = "Y" Then custRecord.cust_custom5 = readerCust.Item("cust_custom5")
            If gPrefs(224) = "Y" Then custRecord.cust_custom6 = readerCust.Item("cust_custom6")
            If gPrefs(226) = "Y" Then custRecord.cust_custom7 = readerCust.Item("cust_custom7")
            If gPrefs(228) = "Y" Then custRecord.cust_custom8 = readerCust.Item("cust_custom8")
            If gPrefs(230) = "Y" Then custRecord.cust_custom9 = readerCust.Item("cust_custom9")
            custData.Add(custRecord)
        End While

        readerCust.Close()

        'then read pets and match up to customers
        readerPet = fn_select("select pet_no, pet_cust_no, pet_name, pet_sex, spec_desc, breed_desc, pet_custom1, pet_custom2, pet_custom3, pet_custom4, pet_custom5, pet_custom6, pet_custom7, pet_custom8, pet_custom9 from tblpet, tblbreed, tblspecies where pet_breed_no=breed_no and pet_spec_no=spec_no and pet_deceased <> 'Y' order by pet_cust_no, pet_name")
        ' custCount is a cursor into custData that persists across pets and never moves backwards.
        custCount = 0
        While readerPet.Read
            ' The scan resumes at the cursor. Given customers 3, 5 and 8, a pet of customer 5
            ' passes index 0 and matches at index 1, and the cursor stays at 1 for that customer's
            ' next pet. If the loop runs off the end, custCount equals custData.Count and later
            ' pets match nothing.
            For custCount = custCount To custData.Count - 1
                custRecord = custData.Item(custCount)

                ' A larger customer number means the pet's owner is not in the list, for example a
                ' hidden customer. The scan stops without moving past that larger customer.
                If custRecord.cust_no > readerPet.Item("pet_cust_no") Then
                    Exit For
                End If
                If custRecord.cust_no = readerPet.Item("pet_cust_no") Then
                    ' An empty pet_name marks the customer's first pet. Later pets are appended on
                    ' new lines, so line n of every pet column describes the same pet.
                    If custRecord.pet_name = "" Then
                        custRecord.pet_no_list = readerPet.Item("pet_no")
                        custRecord.pet_name = readerPet.Item("pet_name") & " (" & readerPet.Item("pet_sex") & ")"
                        custRecord.spec_desc = readerPet.Item("spec_desc")
                        custRecord.breed_desc = readerPet.Item("breed_desc")
                        custRecord.pet_count = 1
                        If gPrefs(241) = "Y" Then custRecord.pet_custom1 = readerPet.Item("pet_custom1")
                        If gPrefs(243) = "Y" Then custRecord.pet_custom2 = readerPet.Item("pet_custom2")
                        If gPrefs(245) = "Y" Then custRecord.pet_custom3 = readerPet.Item("pet_custom3")
                        If gPrefs(247) = "Y" Then custRecord.pet_custom4 = readerPet.Item("pet_custom4")
                        If gPrefs(249) = "Y" Then custRecord.pet_custom5 = readerPet.Item("pet_custom5")
                        If gPrefs(251) = "Y" Then custRecord.pet_custom6 = readerPet.Item("pet_custom6")
                        If gPrefs(253) = "Y" Then custRecord.pet_custom7 = readerPet.Item("pet_custom7")
                        If gPrefs(255) = "Y" Then custRecord.pet_custom8 = readerPet.Item("pet_custom8")
                        If gPrefs(257) = "Y" Then custRecord.pet_custom9 = readerPet.Item("pet_custom9")
                    Else
                        ' pet_no_list keeps the pet numbers one per line, in the same order as the
                        ' names.
                        custRecord.pet_no_list = custRecord.pet_no_list & vbCrLf & readerPet.Item("pet_no")
                        custRecord.pet_name = custRecord.pet_name & vbCrLf & readerPet.Item("pet_name") & " (" & readerPet.Item("pet_sex") & ")"
                        custRecord.spec_desc = custRecord.spec_desc & vbCrLf & readerPet.Item("spec_desc")
                        custRecord.breed_desc = custRecord.breed_desc & vbCrLf & readerPet.Item("breed_desc")
                        custRecord.pet_count = custRecord.pet_count + 1
                        If gPrefs(241) = "Y" Then custRecord.pet_custom1 = custRecord.pet_custom1 & vbCrLf & readerPet.Item("pet_custom1")
                        If gPrefs(243) = "Y" Then custRecord.pet_custom2 = custRecord.pet_custom2 & vbCrLf & readerPet.Item("pet_custom2")
                        If gPrefs(245) = "Y" Then custRecord.pet_custom3 = custRecord.pet_custom3 & vbCrLf & readerPet.Item("pet_custom3")
                        If gPrefs(247) = "Y" Then custRecord.pet_custom4 = custRecord.pet_custom4 & vbCrLf & readerPet.Item("pet_custom4")
                        If gPrefs(249) = "Y" Then custRecord.pet_custom5 = custRecord.pet_custom5 & vbCrLf & readerPet.Item("pet_custom5")
                        If gPrefs(251) = "Y" Then custRecord.pet_custom6 = custRecord.pet_custom6 & vbCrLf & readerPet.Item("pet_custom6")
                        If gPrefs(253) = "Y" Then custRecord.pet_custom7 = custRecord.pet_custom7 & vbCrLf & readerPet.Item("pet_custom7")
                        If gPrefs(255) = "Y" Then custRecord.pet_custom8 = custRecord.pet_custom8 & vbCrLf & readerPet.Item("pet_custom8")
                        If gPrefs(257) = "Y" Then custRecord.pet_custom9 = custRecord.pet_custom9 & vbCrLf & readerPet.Item("pet_custom9")
                    End If
                    Exit For
                End If
            Next
        End While
        readerPet.Close()

        ' The custom columns are set up before whole_row runs, once all pet data has been merged.
        pr_cust_custom_columns(viewCustomers)
        pr_pet_custom_columns(viewCustomers)

        For i = 0 To custData.Count - 1
            custRecord = custData.Item(i)
            ' whole_row runs only after the pet merge, so it sees the final pet values for each
            ' record.
            custRecord.whole_row()
        Next

        pr_search_setup(cmbSearch, arFields, viewCustomers)

        ' With no saved search, Surname is selected as the default search field.
        If sSearch = "" Then
            cmbSearch.SelectedItem = "Surname"
        End If

        'set to default search option
        If sSearchOption <> "" Then btnSearchOptions.Text = sSearchOption
        ' The "All" search has no options to choose, so the button is disabled.
        If sSearch = "All" Then btnSearchOptions.Enabled = False

        pr_display_msfg()

        Cursor = Cursors.Default

    End Sub

    Private Sub pr_display_msfg()
        ' A gray search menu is treated as placeholder text, so the search term passed is empty.
        pr_search_cols(custData, arSearch, sSearch, sFieldName, IIf(mnuSearch.ForeColor = Drawing.Color.Gray, "", mnuSearch.Text), btnSearchOptions.Text)
        ' Clearing the DataSource before assigning arSearch makes the grid rebind to the rebuilt
        ' results.
        gcCustomers.DataSource = Nothing
        gcCustomers.DataSource = arSearch
        ' The count comes from the view, so it reflects the rows currently shown.
        ssRows.Caption = "Rows: " & viewCustomers.RowCount
        ' The recent-customers combo is reset to its first entry.
        cmbRecent.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Saves the current search mode, search field and option text under this form's name, then
    ''' saves the window and grid layout.
    ''' </summary>
    Private Sub frmXBooking_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        pr_ini_write(Me.Name, "Search", sSearch)
        pr_ini_write(Me.Name, "SearchField", sFieldName)
        pr_ini_write(Me.Name, "SearchOption", btnSearchOptions.Text)
        pr_save_form(Me)
        pr_save_grid(Me, viewCustomers, "")
        Me.Dispose()
    End Sub

    Private Sub pr_load_recent(iCustNo As Integer)
        Dim strName As String
        Dim strSQL As String
        Dim readerName As OleDbDataReader

        ' The "Recent ..." entry with id 0 is added only once, as the first item in the list.
        If cmbRecent.Properties.Items.Count = 0 Then
            cmbRecent.Properties.Items.Add(New comboPair(0, "Recent ..."))
        End If

        ' A customer number of 0 only ensures the placeholder exists. If no row matches the
        ' number, nothing is added.
        If iCustNo <> 0 Then
            strSQL = "select cust_title, cust_forename, cust_surname"
            strSQL = strSQL & " from tblcustomer"
            ' iCustNo is an Integer, so only a number is concatenated into the SQL.
            strSQL = strSQL & " where cust_no = " & iCustNo
            readerName = fn_select(strSQL)
            If readerName.Read Then
                strName = readerName.Item("cust_title")
                ' A space is added only after a non-blank prefix. Title "Mr", forename "" and
                ' surname "Smith" give "Mr Smith". A blank title with forename "Ann" gives "Ann"
                ' followed by the surname.
                strName = strName & IIf(strName = "", "", " ") & readerName.Item("cust_forename")
                strName = strName & IIf(strName = "", "", " ") & readerName.Item("cust_surname")
                cmbRecent.Properties.Items.Add(New comboPair(iCustNo, strName))
            End If
            readerName.Close()
        End If
    End Sub

End Class
End Namespace
