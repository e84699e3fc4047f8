' Setup and administration: each job run through the forms as the program opens
' them, on data entered through them, then the rules these jobs rest on.
Public Class SetupAndAdministrationTests

#Region "the program's start and a driver for its dialogs"

    'a fresh upgraded database with the preferences read, as after the program's first start
    Private Shared Sub pr_start()
        If common.gScheme Is Nothing Then
            common.gScheme = New DevExpress.XtraGrid.Design.XAppearances(common.fn_folder("system") & "\DevExpress.XtraGrid.Appearances.xml")
            common.gGridStyle = "Pastel#1"
        End If
        TestDb.pr_connect_fresh()
        Dim oDriver As New Driver
        oDriver.Run(Sub() common.main_post())
    End Sub

    Private Shared Function fn_count(ByVal sSQL As String) As Integer
        Return CInt(fn_scalar("select count(*) from " & sSQL))
    End Function

    Private Shared Function fn_ctl(ByVal f As Form, ByVal sName As String) As Control
        Dim a() As Control = f.Controls.Find(sName, True)
        If a.Length = 0 Then Throw New Exception(f.Name & " has no control " & sName)
        Return a(0)
    End Function

    'a member of a form that is not a control (a grid view, a bar item), through the form's own property
    Private Shared Function fn_member(ByVal f As Object, ByVal sName As String) As Object
        Dim p As Reflection.PropertyInfo = f.GetType().GetProperty(sName, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
        If p IsNot Nothing Then Return p.GetValue(f, Nothing)
        Dim fi As Reflection.FieldInfo = f.GetType().GetField(sName, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
        If fi Is Nothing Then Throw New Exception(f.GetType().Name & " has no member " & sName)
        Return fi.GetValue(f)
    End Function

    'a handler of a form, called as its control calls it
    Private Shared Sub pr_handler(ByVal f As Object, ByVal sName As String, Optional ByVal e As Object = Nothing)
        Dim m As Reflection.MethodInfo = f.GetType().GetMethod(sName, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
        If m Is Nothing Then Throw New Exception(f.GetType().Name & " has no handler " & sName)
        m.Invoke(f, New Object() {Nothing, If(e, EventArgs.Empty)})
    End Sub

    Private Shared Sub pr_click(ByVal f As Form, ByVal sButton As String)
        CType(fn_ctl(f, sButton), Button).PerformClick()
    End Sub

    Private Shared Function fn_all(ByVal c As Control) As List(Of Control)
        Dim l As New List(Of Control)
        For Each cc As Control In c.Controls
            l.Add(cc)
            l.AddRange(fn_all(cc))
        Next
        Return l
    End Function

    ''' <summary>
    ''' Works the program's modal dialogs from a timer: each step waits for the form it names to be on
    ''' top, then acts on it. Message boxes are answered Yes (or OK) and their texts kept.
    ''' </summary>
    Private Class Driver
        Public ReadOnly Steps As New List(Of KeyValuePair(Of String, Action(Of Form)))
        Public ReadOnly Messages As New List(Of String)
        Public ReadOnly Seen As New List(Of String)
        Public sAnswer As String = "Yes"
        Private iStep As Integer
        Private iIdle As Integer
        Private WithEvents oTimer As Timer

        Public Sub Add(ByVal sForm As String, ByVal oAction As Action(Of Form))
            Steps.Add(New KeyValuePair(Of String, Action(Of Form))(sForm, oAction))
        End Sub

        Public ReadOnly Property Done As Boolean
            Get
                Return iStep >= Steps.Count
            End Get
        End Property

        Public ReadOnly Property Report As String
            Get
                Return "steps left " & (Steps.Count - iStep) & "; forms seen: " & String.Join(", ", Seen) & "; messages: " & String.Join(" | ", Messages)
            End Get
        End Property

        Public Sub Run(ByVal oBody As Action)
            oTimer = New Timer()
            oTimer.Interval = 150
            oTimer.Start()
            Try
                oBody()
            Finally
                oTimer.Stop()
                oTimer.Dispose()
            End Try
        End Sub

        Private Sub oTimer_Tick(sender As Object, e As EventArgs) Handles oTimer.Tick
            Dim fTop As Form = Nothing
            For Each f As Form In Application.OpenForms
                If f.Visible Then fTop = f
            Next
            If fTop Is Nothing Then Exit Sub
            If Not Seen.Contains(fTop.GetType().Name) Then Seen.Add(fTop.GetType().Name)
            If fTop.GetType().Name.Contains("MessageBox") Then
                pr_answer(fTop)
                Exit Sub
            End If
            If iStep < Steps.Count AndAlso fTop.GetType().Name = Steps(iStep).Key Then
                Dim oAction As Action(Of Form) = Steps(iStep).Value
                iStep += 1
                iIdle = 0
                ' the step runs after this tick returns, so that this timer answers the dialogs it opens
                Dim fStep As Form = fTop
                fStep.BeginInvoke(New MethodInvoker(Sub()
                                                        Try
                                                            oAction(fStep)
                                                        Catch ex As Exception
                                                            Messages.Add("step failed: " & ex.Message)
                                                            fStep.Close()
                                                        End Try
                                                    End Sub))
            Else
                ' a dialog no step waits for is closed after a while, so that a failing job ends
                iIdle += 1
                If iIdle > 60 Then
                    Messages.Add("left open: " & fTop.GetType().Name)
                    iIdle = 0
                    fTop.Close()
                End If
            End If
        End Sub

        Private Sub pr_answer(ByVal f As Form)
            Dim sText As String = ""
            Dim fi As Reflection.FieldInfo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            If fi IsNot Nothing Then sText = CStr(fi.GetValue(f))
            Messages.Add(f.Text & ": " & sText)
            Dim oChosen As Button = Nothing
            For Each c As Control In fn_all(f)
                If TypeOf c Is Button Then
                    Dim s As String = Replace(c.Text, "&", "")
                    If s = sAnswer Or (s = "OK" And oChosen Is Nothing) Then oChosen = c
                End If
            Next
            If oChosen Is Nothing Then
                For Each c As Control In fn_all(f)
                    If TypeOf c Is Button Then oChosen = c : Exit For
                Next
            End If
            If oChosen IsNot Nothing Then oChosen.PerformClick() Else f.DialogResult = DialogResult.Yes
        End Sub
    End Class

    'fills the named fields of an editor, then picks the first entry of every combo left empty and ticks
    'the first entry of an unticked check list, as a user completing the form would
    Private Shared Sub pr_fill(ByVal f As Form, ByVal aFields() As String)
        For i As Integer = 0 To aFields.Length - 1 Step 2
            fn_ctl(f, aFields(i)).Text = aFields(i + 1)
        Next
        For Each c As Control In fn_all(f)
            If Not c.Visible Then Continue For
            If TypeOf c Is DevExpress.XtraEditors.ComboBoxEdit Then
                Dim o As Object = c
                If o.SelectedIndex < 0 AndAlso o.Properties.Items.Count > 0 Then o.SelectedIndex = 0
            ElseIf TypeOf c Is DevExpress.XtraEditors.CheckedListBoxControl Then
                Dim o As Object = c
                If o.CheckedItems.Count = 0 AndAlso o.Items.Count > 0 Then o.SetItemChecked(0, True)
            End If
        Next
    End Sub

#End Region

    ' every list of System Setup shown with the starting preferences takes a new row through its
    ' editor, changes it, and removes it.
    <Fact>
    Public Sub System_setup_lists_add_modify_and_remove_rows()
        ' list, table, column, editor field, value, changed value, further fields
        Dim aLists As New List(Of String())
        aLists.Add({"Animals", "tblspecies", "spec_desc", "txtAnimal", "Ferret", "Polecat"})
        aLists.Add({"Categories", "tblbillcategory", "billcat_desc", "txtCategory", "Giant", "Huge"})
        aLists.Add({"Breeds", "tblbreed", "breed_desc", "txtBreed", "Beagle", "Basset"})
        aLists.Add({"Colours", "tblcolour", "col_desc", "txtColour", "Tan", "Fawn"})
        aLists.Add({"Daily Notes", "tblcomments", "comm_code", "txtCommentsCode", "FED", "FED2", "txtCommentsText", "Fed twice"})
        aLists.Add({"Extras", "tblextra", "ex_desc", "txtExtraDesc", "Toy", "Ball", "txtExtraNetAmt", "2.50"})
        aLists.Add({"Feeds", "tblfeed", "fd_feedtype", "txtFeedType", "Dry", "Wet"})
        aLists.Add({"Inoculations", "tblinnoculation", "inn_desc", "txtInnDesc", "Parvo", "Lepto"})
        aLists.Add({"Payment Refs.", "tblpaymentref", "pr_desc", "txtPayRefText", "Ref A", "Ref B"})
        aLists.Add({"Payment Types", "tblpaymenttype", "pt_desc", "txtCategory", "Voucher", "Token"})
        aLists.Add({"Pet Score Types", "tblscoretype", "st_desc", "txtCategory", "Temper", "Mood"})
        aLists.Add({"Run Type", "tblruntype", "rt_desc", "txtRunType", "Suite", "Deluxe"})
        aLists.Add({"Runs", "tblrun", "run_code", "txtRunCode", "R1", "R2"})
        aLists.Add({"Users", "tbluser", "u_name", "txtName", "Jo Bloggs", "Jo Brown", "txtInitials", "JB"})
        aLists.Add({"Services", "tblservice", "srv_code", "txtSrvCode", "BATH", "WASH", "txtSrvDesc", "Bath"})
        aLists.Add({"Source", "tblsource", "src_desc", "txtSrcDesc", "Web", "Radio"})
        aLists.Add({"SMS Messages", "tblsms", "sms_code", "txtSMSCode", "REM", "REM2", "txtSMSText", "See you soon"})
        aLists.Add({"Titles", "tbltitle", "title", "txtTitle", "Prof", "Rev"})
        aLists.Add({"Transport Charges", "tblpickup", "pickup_zonecode", "txtZoneCode", "Z1", "Z2", "txtRate", "5"})
        aLists.Add({"Transport Status", "tblpickupstatus", "ps_status", "txtCategory", "On way", "Arrived"})
        aLists.Add({"Weights", "tblweight", "weight_max", "txtCategory", "40", "45"})
        Dim lFailed As New List(Of String)
        pr_run_sta(Sub()
                       pr_start()
                       ' the animal the breeds, feeds, inoculations and runs are for
                       common.fn_sql_write("insert into tblspecies (spec_desc) values ('Dog')")
                       For Each a As String() In aLists
                           Dim sList As String = a(0), sTable As String = a(1), sCol As String = a(2), sField As String = a(3)
                           Dim sNew As String = a(4), sChanged As String = a(5)
                           Dim aExtra() As String = a.Skip(6).ToArray()
                           Dim iAdded, iModified, iRemoved As Integer
                           Dim oDriver As New Driver
                           oDriver.Add("frmXSystemEdit", Sub(f)
                                                             pr_fill(f, (New String() {sField, sNew}).Concat(aExtra).ToArray())
                                                             pr_click(f, "btnOK")
                                                         End Sub)
                           oDriver.Add("frmXSystemEdit", Sub(f)
                                                             pr_fill(f, {sField, sChanged})
                                                             pr_click(f, "btnOK")
                                                         End Sub)
                           oDriver.Run(Sub()
                                           Dim f As New frmXSystemSetup
                                           f.Show()
                                           Application.DoEvents()
                                           Dim lst As Object = fn_ctl(f, "lstSetup")
                                           lst.SelectedItem = sList
                                           pr_handler(f, "mnuAdd_Click")
                                           iAdded = fn_count(sTable & " where " & sCol & "='" & sNew & "'")
                                           ' the new row is found in the grid and opened to modify
                                           Dim oView As Object = fn_member(f, "viewSetup")
                                           For i As Integer = 0 To oView.RowCount - 1
                                               If CStr(oView.GetRowCellValue(i, sCol)) = sNew Then oView.FocusedRowHandle = i
                                           Next
                                           pr_handler(f, "mnuModify_Click")
                                           iModified = fn_count(sTable & " where " & sCol & "='" & sChanged & "'")
                                           For i As Integer = 0 To oView.RowCount - 1
                                               If CStr(oView.GetRowCellValue(i, sCol)) = sChanged Then oView.FocusedRowHandle = i
                                           Next
                                           ' Breeds' and Runs' "Remove" list item hands on to the same handler
                                           pr_handler(f, "mnuRemove_Click")
                                           iRemoved = 1 - fn_count(sTable & " where " & sCol & "='" & sChanged & "'")
                                           pr_click(f, "btnOK")
                                       End Sub)
                           If Not (oDriver.Done And iAdded = 1 And iModified = 1 And iRemoved = 1) Then
                               lFailed.Add(sList & ": added " & iAdded & " modified " & iModified & " removed " & iRemoved & " " & oDriver.Report)
                           End If
                       Next
                   End Sub)
        Assert.True(lFailed.Count = 0, String.Join(vbLf, lFailed))
    End Sub

    ' a service with a blank tax rate and a surcharge with a blank amount are asked for again, and
    ' neither is saved.
    <Fact>
    Public Sub Blank_tax_rate_and_surcharge_amount_are_asked_for()
        Dim iSaved As Integer
        Dim oDriver As New Driver
        oDriver.Add("frmXSystemEdit", Sub(f)
                                          pr_fill(f, {"txtSrvCode", "BATH", "txtSrvDesc", "Bath"})
                                          fn_ctl(f, "cmbVat").Text = ""
                                          pr_click(f, "btnOK")
                                          pr_click(f, "btnCancel")
                                      End Sub)
        oDriver.Add("frmXSystemEdit", Sub(f)
                                          pr_fill(f, {"txtSurDesc", "Card fee"})
                                          fn_ctl(f, "txtSurAmount").Text = ""
                                          pr_click(f, "btnOK")
                                          pr_click(f, "btnCancel")
                                      End Sub)
        pr_run_sta(Sub()
                       pr_start()
                       common.fn_sql_write("insert into tblpaymenttype (pt_desc) values ('Card')")
                       oDriver.Run(Sub()
                                       Dim f As New frmXSystemSetup
                                       f.Show()
                                       Application.DoEvents()
                                       Dim lst As Object = fn_ctl(f, "lstSetup")
                                       lst.SelectedItem = "Services"
                                       pr_handler(f, "mnuAdd_Click")
                                       lst.SelectedItem = "Payment Surcharges"
                                       pr_handler(f, "mnuAdd_Click")
                                       f.Close()
                                   End Sub)
                       iSaved = fn_count("tblservice where srv_code='BATH'") + fn_count("tblsurcharge")
                   End Sub)
        Assert.True(oDriver.Messages.Exists(Function(s) s.Contains("numeric value for the tax rate")), oDriver.Report)
        Assert.True(oDriver.Messages.Exists(Function(s) s.Contains("numeric value for the amount")), oDriver.Report)
        Assert.Equal(0, iSaved)
    End Sub

    ' Breeds' "Remove" list removes every breed of the animal picked, and only of that animal.
    <Fact>
    Public Sub Removing_all_breeds_of_an_animal_leaves_the_others()
        Dim iLeft, iOther As Integer
        pr_run_sta(Sub()
                       pr_start()
                       common.fn_sql_write("insert into tblspecies (spec_desc) values ('Cat')")
                       common.fn_sql_write("insert into tblspecies (spec_desc) values ('Dog')")
                       Dim iCat As Integer = fn_scalar("select spec_no from tblspecies where spec_desc='Cat'")
                       Dim iDog As Integer = fn_scalar("select spec_no from tblspecies where spec_desc='Dog'")
                       common.fn_sql_write("insert into tblbreed (breed_desc, breed_spec_no, breed_billcat_no) values ('Siamese', " & iCat & ", 1)")
                       common.fn_sql_write("insert into tblbreed (breed_desc, breed_spec_no, breed_billcat_no) values ('Persian', " & iCat & ", 1)")
                       common.fn_sql_write("insert into tblbreed (breed_desc, breed_spec_no, breed_billcat_no) values ('Beagle', " & iDog & ", 1)")
                       Dim oDriver As New Driver
                       oDriver.Run(Sub()
                                       Dim f As New frmXSystemSetup
                                       f.Show()
                                       Application.DoEvents()
                                       CType(fn_ctl(f, "lstSetup"), Object).SelectedItem = "Breeds"
                                       pr_handler(f, "mnuRemoveBreed_Popup")
                                       Dim oItem As Object = fn_member(f, "mnuRemoveBreedAll")
                                       ' the menu lists the animals in order: Cat, Dog
                                       Dim m As Reflection.MethodInfo = f.GetType().GetMethod("mnuRemoveBreedAll_ListItemClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                                       m.Invoke(f, New Object() {oItem, New DevExpress.XtraBars.ListItemClickEventArgs(oItem, 0)})
                                       pr_click(f, "btnOK")
                                   End Sub)
                       iLeft = fn_count("tblbreed where breed_spec_no=" & iCat)
                       iOther = fn_count("tblbreed where breed_spec_no=" & iDog)
                   End Sub)
        Assert.Equal(0, iLeft)
        Assert.Equal(1, iOther)
    End Sub

    ' the trading name typed on "Text - Letters" is saved with "Save" and shown again.
    <Fact>
    Public Sub Trading_name_is_saved_and_read_back()
        Dim sShown As String = ""
        pr_run_sta(Sub()
                       pr_start()
                       Dim oDriver As New Driver
                       oDriver.Run(Sub()
                                       Dim f As New frmXSystemSetup
                                       f.Show()
                                       Application.DoEvents()
                                       CType(fn_ctl(f, "lstSetup"), Object).SelectedItem = "Text - Letters"
                                       fn_ctl(f, "txtTrading").Text = "Holloway Kennels"
                                       pr_click(f, "btnSaveReports")
                                       ' an unsaved change is cancelled: the saved text is read back
                                       fn_ctl(f, "txtTrading").Text = "Unsaved"
                                       pr_click(f, "btnCancelReports")
                                       sShown = fn_ctl(f, "txtTrading").Text
                                       pr_click(f, "btnOK")
                                   End Sub)
                       Assert.Equal("Holloway Kennels", common.fn_GetSystemValue("TRADING_NAME"))
                   End Sub)
        Assert.Equal("Holloway Kennels", sShown)
    End Sub

    ' "Backup" writes a backup file of the database into the backup folder, and the list shows it.
    <Fact>
    Public Sub Backup_writes_a_file_the_list_shows()
        Dim iRows As Integer
        Dim oDriver As New Driver
        pr_run_sta(Sub()
                       pr_start()
                       For Each sOld As String In IO.Directory.GetFiles(common.fn_folder("backup"), "bup_*.mdb")
                           IO.File.Delete(sOld)
                       Next
                       oDriver.Run(Sub()
                                       Dim f As New frmXBackup
                                       f.Show()
                                       Application.DoEvents()
                                       pr_click(f, "btnBackup")
                                       iRows = fn_member(f, "viewBackups").RowCount
                                       pr_click(f, "btnOK")
                                   End Sub)
                   End Sub)
        Assert.Contains(oDriver.Messages, Function(s) s.Contains("Database was backed up to"))
        Assert.Equal(1, iRows)
    End Sub

    ' the query screen runs the SQL typed and shows its rows; a wrong query is reported, not thrown.
    <Fact>
    Public Sub Query_screen_runs_sql_and_reports_errors()
        Dim sRows As String = ""
        Dim iRows As Integer
        Dim oDriver As New Driver
        pr_run_sta(Sub()
                       pr_start()
                       common.fn_sql_write("insert into tblspecies (spec_desc) values ('Dog')")
                       common.fn_sql_write("insert into tblspecies (spec_desc) values ('Cat')")
                       oDriver.Run(Sub()
                                       Dim f As New frmXQuery
                                       f.Show()
                                       Application.DoEvents()
                                       fn_ctl(f, "txtSQL").Text = "select spec_desc from tblspecies order by spec_desc"
                                       pr_click(f, "btnRun")
                                       sRows = fn_ctl(f, "lblRows").Text
                                       iRows = fn_member(f, "viewQuery").RowCount
                                       fn_ctl(f, "txtSQL").Text = "select nothing from nowhere"
                                       pr_click(f, "btnRun")
                                       pr_click(f, "btnOK")
                                   End Sub)
                   End Sub)
        Assert.Equal("Rows: 2", sRows)
        Assert.Equal(2, iRows)
        Assert.Contains(oDriver.Messages, Function(s) s.Contains("An error has occurred running your SQL query"))
    End Sub

    ' the audit trail filtered by user deletes only the entries it shows.
    <Fact>
    Public Sub Audit_trail_deletes_the_filtered_entries_only()
        Dim iShown, iAll As Integer
        Dim sSel As String = ""
        Dim oDriver As New Driver
        pr_run_sta(Sub()
                       pr_start()
                       Dim sUser As String = common.gUser
                       common.fn_sql_write("insert into tbluser (u_init) values ('AB')")
                       common.gUser = "AB"
                       common.pr_audit(1, "B", "A", 10D, Today, Today.AddDays(2))
                       common.gUser = "SYS"
                       common.pr_audit(2, "B", "D", 20D, Today, Today.AddDays(3))
                       common.gUser = sUser
                       iAll = fn_count("tblaudit")
                       oDriver.Run(Sub()
                                       Dim f As New frmXAudit
                                       f.Show()
                                       Application.DoEvents()
                                       CType(fn_ctl(f, "cmbUser"), Object).SelectedItem = "AB"
                                       sSel = CType(fn_ctl(f, "cmbUser"), Object).SelectedItem & "/" & CType(fn_ctl(f, "chkAudit"), Object).Checked
                                       pr_click(f, "btnFilter")
                                       iShown = fn_member(f, "viewAudit").RowCount
                                       pr_click(f, "btnDelete")
                                       pr_click(f, "btnFinish")
                                   End Sub)
                       iAll = fn_count("tblaudit where aud_init='SYS'") * 10 + fn_count("tblaudit where aud_init='AB'")
                   End Sub)
        Assert.True(1 = iShown, oDriver.Report & " rows " & iAll & " user " & sSel)
        Assert.Contains(oDriver.Messages, Function(s) s.Contains("Deleted 1 audit record(s)."))
        ' the other user's entry stays
        Assert.Equal(10, iAll)
    End Sub

    ' another workstation in the connections list is told to close, then removed from the list.
    <Fact>
    Public Sub Connections_close_and_remove_another_workstation()
        Dim sValue As String = ""
        Dim iLeft As Integer = -1
        Dim oDriver As New Driver
        pr_run_sta(Sub()
                       pr_start()
                       ' the row another workstation's heartbeat keeps
                       common.fn_sql_write("insert into tblsystem (sys_id, sys_description, sys_value) values ('PC_1', 'PC_FRONTDESK_____JB', '')")
                       oDriver.Run(Sub()
                                       Dim f As New frmXConnections
                                       f.Show()
                                       Application.DoEvents()
                                       Dim oView As Object = fn_member(f, "viewConn")
                                       oView.FocusedRowHandle = 0
                                       pr_handler(f, "editShutdown_Click")
                                       sValue = fn_scalar("select sys_value from tblsystem where sys_id='PC_1'")
                                       pr_handler(f, "editRemoveEntry_Click")
                                       iLeft = fn_count("tblsystem where sys_id='PC_1'")
                                       pr_click(f, "btnClose")
                                   End Sub)
                   End Sub)
        Assert.True("Closing PetAdmin ..." = sValue, oDriver.Report)
        Assert.Equal(0, iLeft)
    End Sub

    ' the check-out time threshold is saved as it is changed, and OK re-checks the bookings.
    <Fact>
    Public Sub Threshold_time_is_saved_and_bookings_rechecked()
        Dim sSaved As String = ""
        Dim oDriver As New Driver
        pr_run_sta(Sub()
                       pr_start()
                       oDriver.Run(Sub()
                                       Dim f As New frmXSystemSetup
                                       f.Show()
                                       Application.DoEvents()
                                       CType(fn_ctl(f, "dtpThreshold"), Object).EditValue = Today.AddHours(10).AddMinutes(30)
                                       sSaved = common.fn_GetSystemValue("TIME_THRESHOLD")
                                       pr_click(f, "btnOK")
                                   End Sub)
                   End Sub)
        Assert.Equal("10:30", sSaved)
        Assert.Equal("10:30", common.gTimeThreshold)
        Assert.Contains(oDriver.Messages, Function(s) s.Contains("The threshold time has been modified"))
    End Sub

    ' the Outlook export writes the customers to a CSV file and hands it to Outlook as an attachment.
    <Fact>
    Public Sub Outlook_export_writes_the_customers()
        Dim sResult As String = ""
        Dim oDriver As New Driver
        pr_run_sta(Sub()
                       pr_start()
                       common.fn_sql_write("insert into tblcustomer (cust_title, cust_forename, cust_surname) values ('Mrs', 'Ann', 'Rowntree')")
                       oDriver.Run(Sub()
                                       Dim f As New frmXOutlook
                                       f.Show()
                                       Application.DoEvents()
                                       CType(fn_ctl(f, "rgExport"), Object).EditValue = "C"
                                       pr_click(f, "btnOK")
                                       sResult = fn_ctl(f, "lblResult").Text
                                       f.Close()
                                   End Sub)
                   End Sub)
        Assert.True(sResult.StartsWith("1 customers exported to "), sResult & " " & oDriver.Report)
        Dim sFile As String = sResult.Substring("1 customers exported to ".Length).Replace("\", "/")
        Assert.Contains("""Rowntree""", IO.File.ReadAllText(sFile))
    End Sub

    ' an event is added, renamed and deleted on the events screen; a name is required.
    <Fact>
    Public Sub Events_added_renamed_and_deleted()
        Dim iAdded, iRenamed, iLeft As Integer
        Dim oDriver As New Driver
        pr_run_sta(Sub()
                       pr_start()
                       oDriver.Run(Sub()
                                       Dim f As New frmXEvents
                                       f.Show()
                                       Application.DoEvents()
                                       pr_click(f, "btnAdd")
                                       fn_ctl(f, "txtName").Text = "Summer Show"
                                       fn_ctl(f, "txtTime").Text = "10:00"
                                       pr_click(f, "btnAdd")
                                       iAdded = fn_count("tblevent where ev_name='Summer Show'")
                                       fn_member(f, "viewEvents").FocusedRowHandle = 0
                                       fn_ctl(f, "txtName").Text = "Autumn Show"
                                       pr_click(f, "btnSave")
                                       iRenamed = fn_count("tblevent where ev_name='Autumn Show'")
                                       fn_member(f, "viewEvents").FocusedRowHandle = 0
                                       pr_click(f, "btnDelete")
                                       iLeft = fn_count("tblevent")
                                       pr_click(f, "btnOK")
                                   End Sub)
                   End Sub)
        Assert.Contains(oDriver.Messages, Function(s) s.Contains("Please enter the event name."))
        Assert.True(iAdded = 1 And iRenamed = 1 And iLeft = 0, iAdded & iRenamed & iLeft & " " & oDriver.Report)
    End Sub

    ' values changed on the preferences' tabs are stored with "Save" and read back when the screen opens again.
    <Fact>
    Public Sub Preferences_saved_and_read_back()
        Dim sRate, sTraining, sServer, sShown As String
        sRate = "" : sTraining = "" : sServer = "" : sShown = ""
        Dim oDriver As New Driver
        oDriver.Add("frmXPreferences", Sub(f)
                                           fn_ctl(f, "txtRate1").Text = "Summer"
                                           CType(fn_ctl(f, "chkT1"), Object).Checked = True
                                           fn_ctl(f, "txtSMTPServer").Text = "127.0.0.1"
                                           pr_click(f, "btnOK")
                                       End Sub)
        oDriver.Add("frmXPreferences", Sub(f)
                                           sShown = fn_ctl(f, "txtRate1").Text
                                           pr_click(f, "btnCancel")
                                       End Sub)
        pr_run_sta(Sub()
                       pr_start()
                       oDriver.Run(Sub()
                                       Dim f As New frmXPreferences
                                       f.ShowDialog()
                                       f = New frmXPreferences
                                       f.ShowDialog()
                                   End Sub)
                       sRate = fn_scalar("select sys_value from tblsystem where sys_id='gPref181'")
                       sTraining = fn_scalar("select sys_value from tblsystem where sys_id='gPref803'")
                       sServer = fn_scalar("select sys_value from tblsystem where sys_id='gPref650'")
                   End Sub)
        Assert.True("Summer" = sRate And "Y" = sTraining And "127.0.0.1" = sServer, sRate & "/" & sTraining & "/" & sServer & " " & oDriver.Report)
        Assert.Equal("Summer", sShown)
    End Sub

    ' an RTF report is added with its file opened in the RTF editor (the path stays when the editor saved
    ' nothing new), and a report text translation is added.
    <Fact>
    Public Sub Report_setup_adds_rtf_report_and_translation()
        Dim sFile As String = IO.Path.Combine(IO.Path.GetTempPath(), "setup_welcome.rtf")
        IO.File.WriteAllText(sFile, "{\rtf1 Welcome\par}")
        Dim sPath As String = ""
        Dim iTrans As Integer
        Dim oDriver As New Driver
        oDriver.Add("frmXSystemEdit", Sub(f)
                                          fn_ctl(f, "txtRTFName").Text = "Welcome letter"
                                          fn_ctl(f, "txtRTFPath").Text = sFile
                                          pr_click(f, "btnRTFEditor")
                                          pr_click(f, "btnOK")
                                      End Sub)
        oDriver.Add("frmXEditor", Sub(f) f.Close())
        oDriver.Add("frmXSystemEdit", Sub(f)
                                          fn_ctl(f, "txtTransFrom").Text = "Invoice"
                                          fn_ctl(f, "txtTransTo").Text = "Facture"
                                          pr_click(f, "btnOK")
                                      End Sub)
        pr_run_sta(Sub()
                       pr_start()
                       oDriver.Run(Sub()
                                       Dim f As New frmXReports
                                       f.Show()
                                       Application.DoEvents()
                                       Dim fl As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
                                       f.GetType().GetMethod("mnuRTFAdd_ItemClick", fl).Invoke(f, New Object() {Nothing, Nothing})
                                       f.GetType().GetMethod("mnuTransAdd_ItemClick", fl).Invoke(f, New Object() {Nothing, Nothing})
                                       f.Close()
                                   End Sub)
                       sPath = fn_scalar("select rtf_path from tblrtf where rtf_name='Welcome letter'")
                       iTrans = fn_count("tbltranslate where trans_from='Invoice' and trans_to='Facture'")
                   End Sub)
        Assert.True(sFile = sPath, sPath & " " & oDriver.Report)
        Assert.DoesNotContain(oDriver.Messages, Function(s) s.Contains("change the path"))
        Assert.Equal(1, iTrans)
    End Sub

    ' a run of a training course is added from the course picked, and a day added to its schedule moves the
    ' run's start to the first scheduled day.
    <Fact>
    Public Sub Training_run_added_and_scheduled()
        Dim iRuns, iDays As Integer
        Dim dStart As Date
        Dim oDriver As New Driver
        oDriver.Add("frmXTrainingDays", Sub(f)
                                            pr_handler(f, "mnuAdd_Click")
                                            f.Close()
                                        End Sub)
        pr_run_sta(Sub()
                       pr_start()
                       common.fn_sql_write("insert into tbltraining (tr_name, tr_duration, tr_places) values ('Puppy Basics', 6, 8)")
                       oDriver.Run(Sub()
                                       Dim f As New frmXTraining
                                       f.Show()
                                       Application.DoEvents()
                                       pr_handler(f, "mnuAdd_Click")
                                       CType(fn_ctl(f, "cmbCourse"), Object).SelectedIndex = 0
                                       pr_click(f, "btnAddOK")
                                       iRuns = fn_count("tbltrainitem where ti_places=8 and ti_duration=6")
                                       pr_handler(f, "mnuSchedule_Click")
                                       f.Close()
                                   End Sub)
                       iDays = fn_count("tbltrainday where td_time='09:00'")
                       dStart = CDate(fn_scalar("select ti_startdate from tbltrainitem"))
                   End Sub)
        Assert.True(iRuns = 1 And iDays = 1, iRuns & "/" & iDays & " " & oDriver.Report)
        Assert.Equal(Today, dStart.Date)
    End Sub

    ' remote support with no support program in the system folder does nothing and raises nothing.
    <Fact>
    Public Sub Remote_support_without_its_program_does_nothing()
        Assert.False(IO.File.Exists(common.fn_folder("system").Replace("\", "/") & "/TeamViewerQS.exe"))
        common.pr_remote_support()
    End Sub

End Class
