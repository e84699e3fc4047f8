' Customers, pets, vets and contacts, through the program's forms as the Filing screen opens them.
' UiDriver is shared with WorkScreenTests: a fresh database with the preferences read, and a driver for modal dialogs.
Module UiDriver
    Sub pr_fresh()
        TestDb.pr_connect_fresh()
        If common.gScheme Is Nothing Then
            common.gScheme = New DevExpress.XtraGrid.Design.XAppearances(common.fn_folder("system") & "\DevExpress.XtraGrid.Appearances.xml")
            common.gGridStyle = "Pastel#1"
        End If
        preferences.pr_default_prefs()
        preferences.pr_read_prefs()
        common.gTimeThreshold = common.fn_GetSystemValue("TIME_THRESHOLD")
    End Sub

    Function fn_ctl(ByVal f As Form, ByVal sName As String) As Object
        Dim a() As Control = f.Controls.Find(sName, True)
        If a.Length > 0 Then Return a(0)
        ' grid views and bar items are members, not controls
        Return f.GetType().GetProperty(sName, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).GetValue(f, Nothing)
    End Function

    ''' <summary>
    ''' Runs oBody on an STA thread. A timer hands each form named in aSteps (name, Action(Of Form) pairs, in
    ''' order) to its action once it is on top, and answers message boxes with Yes or OK; their texts are kept.
    ''' </summary>
    Function fn_run(ByVal oBody As Action, ByVal ParamArray aSteps() As Object) As List(Of String)
        Dim aMsgs As New List(Of String)
        Dim oErr As Exception = Nothing
        Dim t As New Threading.Thread(
            Sub()
                Dim iStep As Integer = 0
                Dim tm As New Timer With {.Interval = 150}
                AddHandler tm.Tick,
                    Sub()
                        Dim fTop As Form = Nothing
                        For Each f As Form In Application.OpenForms
                            ' only this thread's forms: forms of earlier tests' threads stay in Application.OpenForms
                            If f.Visible AndAlso Not f.InvokeRequired Then fTop = f
                        Next
                        If fTop Is Nothing Then Exit Sub
                        If fTop.GetType().Name.Contains("MessageBox") Then
                            Dim oBtn As Button = Nothing
                            Dim fi = fTop.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                            If fi IsNot Nothing Then aMsgs.Add(CStr(fi.GetValue(fTop)))
                            For Each c As Control In fTop.Controls
                                If TypeOf c Is Button AndAlso (oBtn Is Nothing OrElse Replace(c.Text, "&", "") = "Yes") Then oBtn = c
                            Next
                            If oBtn IsNot Nothing Then oBtn.PerformClick() Else fTop.DialogResult = DialogResult.Yes
                        ElseIf iStep < aSteps.Length AndAlso fTop.GetType().Name = CStr(aSteps(iStep)) AndAlso fTop.IsHandleCreated Then
                            Dim a As [Delegate] = aSteps(iStep + 1)
                            Dim fAct As Form = fTop
                            iStep += 2
                            fAct.BeginInvoke(New MethodInvoker(Sub()
                                                                   Try
                                                                       a.DynamicInvoke(fAct)
                                                                   Catch ex As Exception
                                                                       oErr = If(ex.InnerException, ex)
                                                                       fAct.DialogResult = DialogResult.Cancel
                                                                   End Try
                                                               End Sub))
                        End If
                    End Sub
                tm.Start()
                Try
                    oBody()
                Catch ex As Exception
                    If oErr Is Nothing Then oErr = ex
                End Try
                tm.Stop()
            End Sub)
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.Start()
        If Not t.Join(TimeSpan.FromSeconds(90)) Then
            t.Abort()
            Throw New TimeoutException("forms left open; messages: " & String.Join(" | ", aMsgs))
        End If
        If oErr IsNot Nothing Then Throw New Exception(oErr.ToString())
        Return aMsgs
    End Function

    ' the set-up every pet needs: an animal, a breed of it and a vet
    Sub pr_dog_and_vet()
        common.fn_sql_write("insert into tblspecies (spec_desc) values ('Dog')")
        common.fn_sql_write("insert into tblbreed (breed_desc, breed_spec_no, breed_billcat_no) values ('Labrador', 1, 0)")
        common.fn_sql_write("insert into tblvet (vet_practice_name) values ('Leeds Vets')")
    End Sub

    ' a boarding booking of one pet from today for three nights in run R1, as the booking wizard leaves it
    Sub pr_booking(ByVal iCustNo As Integer, ByVal iPetNo As Integer)
        Dim sToday As String = common.fn_SQLdate(Date.Today), sEnd As String = common.fn_SQLdate(Date.Today.AddDays(3))
        common.fn_sql_write("insert into tblrun (run_code, run_spec_no, run_max_no, run_inactive) values ('R1', 1, 1, '')")
        common.fn_sql_write("insert into tblbooking (bk_cust_no, bk_type, bk_status, bk_start_date, bk_end_date, bk_day, bk_inv_no, bk_inv_date) values (" & iCustNo & ", 'B', '', " & sToday & ", " & sEnd & ", '', 0, " & sToday & ")")
        Dim iBk As Integer = fn_scalar("select max(bk_no) from tblbooking"), iRun As Integer = fn_scalar("select max(run_no) from tblrun")
        common.fn_sql_write("insert into tblbookingitem (bi_bk_no, bi_pet_no, bi_checkin_date, bi_checkout_date, bi_checkin_time, bi_checkout_time, bi_est_checkin_time, bi_est_checkout_time) values (" & iBk & ", " & iPetNo & ", " & sToday & ", " & sEnd & ", '', '', '08:00', '18:00')")
        For i As Integer = 0 To 3
            common.fn_sql_write("insert into tblrunoccupancy (ro_bk_no, ro_pet_no, ro_run_no, ro_date, ro_ignore, ro_gap) values (" & iBk & ", " & iPetNo & ", " & iRun & ", " & common.fn_SQLdate(Date.Today.AddDays(i)) & ", '', '')")
        Next
    End Sub

    ' a pet added through the pet screen, as Filing Pets "Add" does
    Sub pr_add_pet(ByVal iCustNo As Integer, ByVal sName As String)
        fn_run(Sub() Call New frmXPetDetails().ShowDialog("Add", iCustNo), "frmXPetDetails",
               Sub(f)
                   fn_ctl(f, "txtName").Text = sName
                   fn_ctl(f, "cmbAnimal").SelectedIndex = 0
                   fn_ctl(f, "cmbBreed").SelectedIndex = 0
                   fn_ctl(f, "btnSave").PerformClick()
               End Sub)
    End Sub
End Module

Public Class CustomerAndPetTests

    ' a customer added with its fields and documents, then modified
    <Fact>
    Public Sub CustomerAddedWithEveryFieldThenModified()
        UiDriver.pr_fresh()
        UiDriver.fn_run(Sub() Call New frmXCustomer().ShowDialog("Add"), "frmXCustomer",
                    Sub(f)
                        fn_ctl(f, "txtSurname").Text = "Smith" : fn_ctl(f, "txtForename").Text = "John" : fn_ctl(f, "txtCompany").Text = "Acme"
                        fn_ctl(f, "txtAddr1").Text = "1 High Street" : fn_ctl(f, "txtPostcode").Text = "LS1 1AA" : fn_ctl(f, "txtMobile").Text = "07700"
                        fn_ctl(f, "txtEmail1").Text = "j@example.com" : fn_ctl(f, "txtContactName").Text = "Jane" : fn_ctl(f, "txtWarning").Text = "Bites"
                        fn_ctl(f, "txtNotes").Text = "Likes dogs"
                        fn_ctl(f, "btnSave").PerformClick()
                    End Sub)
        Assert.Equal("Smith|John|Acme|1 High Street|LS1 1AA|07700|j@example.com|Jane|Bites|Likes dogs",
                     fn_scalar("select cust_surname || '|' || cust_forename || '|' || cust_company_name || '|' || cust_addr1 || '|' || cust_postcode || '|' || cust_telno_mobile || '|' || cust_email || '|' || cust_contact_name || '|' || cust_warning || '|' || cust_notes from tblcustomer"))
        Dim iCust As Integer = fn_scalar("select cust_no from tblcustomer")
        UiDriver.fn_run(Sub() Call New frmXCustomer().ShowDialog("Modify", iCust), "frmXCustomer",
                    Sub(f)
                        Assert.Equal("Smith", fn_ctl(f, "txtSurname").Text)
                        fn_ctl(f, "txtSurname").Text = "Smithe"
                        fn_ctl(f, "btnSave").PerformClick()
                    End Sub)
        Assert.Equal("Smithe", fn_scalar("select cust_surname from tblcustomer where cust_no=" & iCust))
        Assert.Equal(1, CInt(fn_scalar("select count(*) from tblcustomer")))
    End Sub

    ' Save refuses a customer without a surname
    <Fact>
    Public Sub CustomerWithoutSurnameIsNotSaved()
        UiDriver.pr_fresh()
        Dim aMsgs = UiDriver.fn_run(Sub() Call New frmXCustomer().ShowDialog("Add"), "frmXCustomer",
                                Sub(f)
                                    fn_ctl(f, "txtForename").Text = "John"
                                    fn_ctl(f, "btnSave").PerformClick()
                                    f.DialogResult = DialogResult.Cancel
                                End Sub)
        Assert.Contains("Please enter a surname.", aMsgs)
        Assert.Equal(0, CInt(fn_scalar("select count(*) from tblcustomer")))
    End Sub

    ' the Australian path lists the table's localities for the postcode and fills the address
    <Fact>
    Public Sub PostcodeLookupFromTheAustralianTable()
        UiDriver.pr_fresh()
        common.fn_sql_write("insert into tblauspostcode (aus_postcode, aus_locality, aus_state) values ('2000', 'SYDNEY', 'NSW')")
        common.fn_sql_write("insert into tblauspostcode (aus_postcode, aus_locality, aus_state) values ('3000', 'MELBOURNE', 'VIC')")
        UiDriver.fn_run(Sub()
                        Dim f As New Form, lb As New DevExpress.XtraEditors.ListBoxControl, bError As Boolean
                        Dim txtAddr2b As New TextBox With {.Name = "txtAddr2b"}, txtCounty As New TextBox With {.Name = "txtCounty"}, txtPostcode As New TextBox With {.Name = "txtPostcode"}
                        f.Controls.AddRange(New Control() {txtAddr2b, txtCounty, txtPostcode, lb})
                        postcode.pr_Xsearch_AUS(f, lb, "2000", bError)
                        Assert.False(bError)
                        Assert.Equal(2, lb.Items.Count)
                        Assert.Equal("2000 NSW SYDNEY", lb.Items(1))
                        lb.SelectedIndex = 1
                        postcode.pr_XAUS_bits(lb, f)
                        Assert.Equal("2000", txtPostcode.Text)
                    End Sub)
    End Sub

    ' a pet added with its vaccination, weight, medication and document, then moved to another owner
    <Fact>
    Public Sub PetAddedWithWeightsMedicationAndDocumentsThenChangesOwner()
        UiDriver.pr_fresh()
        UiDriver.pr_dog_and_vet()
        common.fn_sql_write("insert into tblcustomer (cust_surname) values ('Smith')")
        common.fn_sql_write("insert into tblcustomer (cust_surname) values ('Brown')")
        Dim iSmith As Integer = fn_scalar("select min(cust_no) from tblcustomer"), iBrown As Integer = iSmith + 1
        common.fn_sql_write("insert into tblinnoculation (inn_desc, inn_spec_no, inn_duration_months, inn_mandatory) values ('Rabies', -1, 12, 'Y')")
        UiDriver.fn_run(Sub() Call New frmXPetDetails().ShowDialog("Add", iSmith), "frmXPetDetails",
                    Sub(f)
                        fn_ctl(f, "txtName").Text = "Rex"
                        fn_ctl(f, "cmbAnimal").SelectedIndex = 0
                        fn_ctl(f, "cmbBreed").SelectedIndex = 0
                        fn_ctl(f, "cmbVet").SelectedIndex = 1
                        fn_ctl(f, "txtMicrochip").Text = "985000111"
                        fn_ctl(f, "lstInoc").SetItemChecked(0, True)
                        Dim v = fn_ctl(f, "viewWeight"), m = fn_ctl(f, "viewMedic"), d = fn_ctl(f, "viewDocs")
                        fn_ctl(f, "mnuWeightAdd").PerformClick() : v.SetFocusedRowCellValue("pw_weight", 31.5) : v.UpdateCurrentRow()
                        fn_ctl(f, "mnuMedicAdd").PerformClick() : m.CloseEditor() : m.SetFocusedRowCellValue("pm_medic_notes", "Metacam") : m.UpdateCurrentRow()
                        fn_ctl(f, "mnuDocsAdd").PerformClick() : d.SetFocusedRowCellValue("pd_desc", "Insurance") : d.SetFocusedRowCellValue("pd_path", "/tmp/x.txt") : d.UpdateCurrentRow()
                        fn_ctl(f, "btnSave").PerformClick()
                    End Sub)
        Assert.Equal(iSmith & "|Rex|1|1|1|985000111", fn_scalar("select pet_cust_no || '|' || pet_name || '|' || pet_spec_no || '|' || pet_breed_no || '|' || pet_vet_no || '|' || pet_microchip from tblpet"))
        Assert.Equal(1, CInt(fn_scalar("select count(*) from tblpetinnoculation where pi_innoculation_date=" & common.fn_SQLdate(Date.Today))))
        Assert.Equal("31.5|Metacam|Insurance", fn_scalar("select ifnull((select group_concat(pw_weight) from tblpetweight), '') || '|' || ifnull((select group_concat(pm_medic_notes) from tblpetmedic), '') || '|' || ifnull((select group_concat(pd_desc) from tblpetdocument), '')"))
        ' Change Owner: the pet is copied to the customer picked and the old record hidden
        Dim iRex As Integer = fn_scalar("select pet_no from tblpet")
        UiDriver.fn_run(Sub() Call New frmXPetDetails().ShowDialog("Modify", iSmith, iRex), "frmXPetDetails",
                    Sub(f) fn_ctl(f, "btnChangeOwner").PerformClick(),
                    "frmXCustList", Sub(f)
                                        Dim v = fn_ctl(f, "viewCustomers")
                                        For i As Integer = 0 To v.RowCount - 1
                                            If v.GetRowCellValue(i, "cust_no") = iBrown Then v.FocusedRowHandle = i
                                        Next
                                        fn_ctl(f, "btnOK").PerformClick()
                                    End Sub,
                    "frmXPetDetails", Sub(f) fn_ctl(f, "btnSave").PerformClick())
        Assert.Equal(iSmith & ":Y," & iBrown & ":N", fn_scalar("select group_concat(pet_cust_no || ':' || pet_deceased) from (select * from tblpet order by pet_no)"))
        Assert.Equal(2, CInt(fn_scalar("select count(*) from tblpetweight")))
    End Sub

    ' the stand-in camera's frame is saved as a PNG in the photos folder
    <Fact>
    Public Sub PetPhotoTakenWithTheStandInCamera()
        UiDriver.pr_fresh()
        Dim sFolder As String = IO.Path.Combine(IO.Path.GetTempPath(), "pa_photos_" & Guid.NewGuid.ToString("N"))
        IO.Directory.CreateDirectory(sFolder)
        UiDriver.fn_run(Sub() Call New frmXWebcam().ShowDialog(7, "Rex"),
                    "VideoCaptureDeviceForm", Sub(f) f.DialogResult = DialogResult.OK,
                    "frmXWebcam", Sub(f)
                                      fn_ctl(f, "txtFolder").Text = sFolder
                                      Dim dtEnd As Date = Now.AddSeconds(5)
                                      Do While CType(fn_ctl(f, "pView"), Object).Image Is Nothing And Now < dtEnd
                                          Application.DoEvents()
                                      Loop
                                      fn_ctl(f, "btnPhoto").PerformClick()
                                      CType(fn_ctl(f, "btnClose"), Object).PerformClick()
                                  End Sub)
        Assert.True(IO.File.Exists(IO.Path.Combine(sFolder, "Rex_7.png")))
        Assert.Equal(IO.Path.Combine(sFolder, "Rex_7.png"), common.gWebcamImagePath.Replace("\", "/"))
    End Sub

    ' from the filing cabinet, Smith is merged into Brown (pets and documents move), Brown's pet is
    ' deleted, then Brown is deleted
    <Fact>
    Public Sub CustomersMergedPetDeletedCustomerDeleted()
        UiDriver.pr_fresh()
        UiDriver.pr_dog_and_vet()
        common.fn_sql_write("insert into tblcustomer (cust_surname) values ('Smith')")
        common.fn_sql_write("insert into tblcustomer (cust_surname) values ('Brown')")
        Dim iSmith As Integer = fn_scalar("select min(cust_no) from tblcustomer"), iBrown As Integer = iSmith + 1
        UiDriver.pr_add_pet(iSmith, "Rex")
        common.fn_sql_write("insert into tblcustdocument (cd_cust_no, cd_desc, cd_path) values (" & iSmith & ", 'card', '/tmp/x.txt')")
        Dim fnFocus = Sub(v As Object, sCol As String, o As Object)
                          For i As Integer = 0 To v.RowCount - 1
                              If CStr(v.GetRowCellValue(i, sCol)) Like CStr(o) & "*" Then v.FocusedRowHandle = i
                          Next
                      End Sub
        UiDriver.fn_run(Sub()
                        Dim f As New frmXMainFiling
                        f.Show()
                        f.tabFiling.SelectedTabPage = f.tabFiling.TabPages.Cast(Of DevExpress.XtraTab.XtraTabPage).First(Function(p) p.Name = "tabcustomers")
                        Application.DoEvents()
                        fnFocus(fn_ctl(f, "viewCustomers"), "cust_no", iBrown)
                        Assert.Equal("Brown", fn_ctl(f, "viewCustomers").GetFocusedRowCellValue("cust_surname"))
                        fn_ctl(f, "mnuCustomersMerge").PerformClick()
                        Assert.Equal("1|" & iBrown & "|" & iBrown, fn_scalar("select (select count(*) from tblcustomer) || '|' || (select pet_cust_no from tblpet) || '|' || (select cd_cust_no from tblcustdocument)"))
                        f.tabFiling.SelectedTabPage = f.tabFiling.TabPages.Cast(Of DevExpress.XtraTab.XtraTabPage).First(Function(p) p.Name = "tabpets")
                        Application.DoEvents()
                        fn_ctl(f, "viewPets").FocusedRowHandle = 0
                        fn_ctl(f, "mnuPetsRemove").PerformClick()
                        Assert.Equal(0, CInt(fn_scalar("select count(*) from tblpet")))
                        f.tabFiling.SelectedTabPage = f.tabFiling.TabPages.Cast(Of DevExpress.XtraTab.XtraTabPage).First(Function(p) p.Name = "tabcustomers")
                        Application.DoEvents()
                        fn_ctl(f, "viewCustomers").FocusedRowHandle = 0
                        fn_ctl(f, "mnuCustomersRemove").PerformClick()
                        Assert.Equal(0, CInt(fn_scalar("select count(*) from tblcustomer")))
                        f.Close()
                    End Sub,
                    "frmXCustList", Sub(f)
                                        fnFocus(fn_ctl(f, "viewCustomers"), "cust_surname", "Smith")
                                        fn_ctl(f, "btnOK").PerformClick()
                                    End Sub)
    End Sub

    ' a note typed against a pet in a run today is kept for its booking and date
    <Fact>
    Public Sub DailyNoteKeptPerBookingPetAndDay()
        UiDriver.pr_fresh()
        UiDriver.pr_dog_and_vet()
        common.fn_sql_write("insert into tblcustomer (cust_surname) values ('Smith')")
        Dim iCust As Integer = fn_scalar("select max(cust_no) from tblcustomer")
        UiDriver.pr_add_pet(iCust, "Rex")
        UiDriver.pr_booking(iCust, fn_scalar("select max(pet_no) from tblpet"))
        UiDriver.fn_run(Sub() Call New frmXDailyNotes().ShowDialog(), "frmXDailyNotes",
                    Sub(f)
                        fn_ctl(f, "dtpDate").DateTime = Date.Today
                        Dim v = fn_ctl(f, "viewNotes")
                        Assert.Equal(1, v.RowCount)
                        Assert.Equal("R1", v.GetRowCellValue(0, "run_code"))
                        v.SetRowCellValue(0, "bkcomm_text", "Ate well")
                        fn_ctl(f, "btnOK").PerformClick()
                    End Sub)
        Assert.Equal("Ate well", fn_scalar("select bkcomm_text from tblbookingcomments where bkcomm_date=" & common.fn_SQLdate(Date.Today)))
    End Sub

    ' a vet, an address book entry and an insurer added through their screens
    <Fact>
    Public Sub VetAddressBookAndInsurerAdded()
        UiDriver.pr_fresh()
        UiDriver.fn_run(Sub() Call New frmXVetDetail().ShowDialog("Add"), "frmXVetDetail",
                    Sub(f)
                        fn_ctl(f, "txtPractice").Text = "Leeds Vets" : fn_ctl(f, "txtEmail").Text = "vet@example.com"
                        fn_ctl(f, "btnSave").PerformClick()
                    End Sub)
        UiDriver.fn_run(Sub() Call New frmXAddressBook().ShowDialog("Add"), "frmXAddressBook",
                    Sub(f)
                        fn_ctl(f, "txtSurname").Text = "Groomer"
                        fn_ctl(f, "btnOK").PerformClick()
                    End Sub)
        UiDriver.fn_run(Sub() Call New frmXInsurerDetail().ShowDialog("Add"), "frmXInsurerDetail",
                    Sub(f)
                        fn_ctl(f, "txtName").Text = "PetCover"
                        fn_ctl(f, "btnOK").PerformClick()
                    End Sub)
        Assert.Equal("Leeds Vets|vet@example.com|Groomer|PetCover", fn_scalar("select (select vet_practice_name || '|' || vet_email from tblvet) || '|' || (select abk_surname from tbladdressbook) || '|' || (select pins_name from tblpetinsurer)"))
    End Sub

    ' a vet saved before the email and website columns were added opens to modify with its practice shown
    <Fact>
    Public Sub VetWithoutEmailOpensToModify()
        UiDriver.pr_fresh()
        common.fn_sql_write("insert into tblvet (vet_practice_name, vet_email, vet_website) values ('Old Vets', null, null)")
        Dim iVet As Integer = fn_scalar("select max(vet_no) from tblvet")
        Dim sShown As String = ""
        UiDriver.fn_run(Sub() Call New frmXVetDetail().ShowDialog("Modify", iVet), "frmXVetDetail",
                    Sub(f)
                        sShown = fn_ctl(f, "txtPractice").Text
                        fn_ctl(f, "btnSave").PerformClick()
                    End Sub)
        Assert.Equal("Old Vets", sShown)
    End Sub

    ' a value ticked for each score type adds up into the pet's score, whose band names it
    <Fact>
    Public Sub PetScoresAddUpAndTheirBandIsSaved()
        UiDriver.pr_fresh()
        UiDriver.pr_dog_and_vet()
        common.fn_sql_write("insert into tblcustomer (cust_surname) values ('Smith')")
        common.fn_sql_write("insert into tblscorevalue (sv_st_no, sv_desc, sv_value) values (1, 'Calm', 2)")
        common.fn_sql_write("insert into tblscorevalue (sv_st_no, sv_desc, sv_value) values (2, 'Never', 3)")
        common.fn_sql_write("insert into tblscoreresult (sr_desc, sr_min, sr_max) values ('Easy', 4, 6)")
        Dim iSmith As Integer = fn_scalar("select min(cust_no) from tblcustomer")
        Dim sTotal As String = ""
        UiDriver.fn_run(Sub() Call New frmXPetDetails().ShowDialog("Add", iSmith), "frmXPetDetails",
                    Sub(f)
                        fn_ctl(f, "txtName").Text = "Rex"
                        fn_ctl(f, "cmbAnimal").SelectedIndex = 0
                        fn_ctl(f, "cmbBreed").SelectedIndex = 0
                        For i As Integer = 0 To 1
                            fn_ctl(f, "cmbScoreType").SelectedIndex = i
                            fn_ctl(f, "lstScores").SetItemChecked(0, True)
                        Next
                        sTotal = fn_ctl(f, "txtTotalScore").Text & "|" & fn_ctl(f, "txtScoreText").Text
                        fn_ctl(f, "btnSave").PerformClick()
                    End Sub)
        Assert.Equal("5|Easy", sTotal)
        Assert.Equal("5|Easy|2", fn_scalar("select pet_score || '|' || pet_score_desc || '|' || (select count(*) from tblpetscore where ps_pet_no=pet_no) from tblpet"))
    End Sub
End Class
