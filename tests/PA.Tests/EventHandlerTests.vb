' Jobs that the joined event handlers complete, run through the forms as the program opens them:
' a booking through the wizard, a customer saved and read back, preferences saved and read back,
' and the wizard refusing a leaving date before the arriving date.
Public Class EventHandlerTests

#Region "the program's start and a driver for its dialogs"

    ' The starter database, brought to the latest version once (the upgrade question answered Yes,
    ' as at the program's first connect); every test works on its own copy.
    Private Shared sTemplate As String = ""
    Private Shared ReadOnly oLock As New Object

    Private Shared Function fn_starter_db() As String
        Dim sDir As String = AppDomain.CurrentDomain.BaseDirectory
        ' tests/PA.Tests/bin/Debug/net48 -> 002_PA/data
        Return System.IO.Path.GetFullPath(System.IO.Path.Combine(sDir, "..", "..", "..", "..", "..", "002_PA", "data", "lanrelixdb.mdb"))
    End Function

    'runs a test body on a single-threaded apartment, as WinForms needs, and passes its failure on
    Private Shared Sub pr_run_sta(ByVal oBody As Action)
        Dim oError As Exception = Nothing
        Dim t As New System.Threading.Thread(Sub()
                                                 Try
                                                     oBody()
                                                 Catch ex As Exception
                                                     oError = ex
                                                 End Try
                                             End Sub)
        t.SetApartmentState(System.Threading.ApartmentState.STA)
        t.Start()
        If Not t.Join(TimeSpan.FromMinutes(2)) Then
            t.Abort()
            Throw New TimeoutException("the forms did not close; " & IIf(Driver.Current Is Nothing, "", Driver.Current.Report()))
        End If
        If oError IsNot Nothing Then Throw New Exception(oError.Message, oError)
    End Sub

    'connects the program to a fresh copy of the database, as the Connect screen does
    Private Shared Sub pr_connect_fresh()
        Dim sFile As String
        SyncLock oLock
            If sTemplate = "" OrElse Not System.IO.File.Exists(sTemplate) Then
                sFile = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "pa_template_" & Guid.NewGuid().ToString("N") & ".mdb")
                System.IO.File.Copy(fn_starter_db(), sFile)
                pr_open(sFile)
                Dim oDriver As New Driver
                oDriver.Run(Sub() common.main_post())
                common.gConn.Close()
                sTemplate = sFile
            End If
        End SyncLock
        sFile = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "pa_test_" & Guid.NewGuid().ToString("N") & ".mdb")
        System.IO.File.Copy(sTemplate, sFile)
        pr_open(sFile)
        Dim oDriver2 As New Driver
        oDriver2.Run(Sub() common.main_post())
    End Sub

    Private Shared Sub pr_open(ByVal sFile As String)
        ' what the Connect screen sets up before it connects: the grid styles and the skin
        If common.gScheme Is Nothing Then
            common.gScheme = New DevExpress.XtraGrid.Design.XAppearances(common.fn_folder("system") & "\DevExpress.XtraGrid.Appearances.xml")
            common.gGridStyle = "Pastel#1"
        End If
        If common.gConn.State = ConnectionState.Open Then common.gConn.Close()
        common.gConn.ConnectionString = ""
        common.gSQLServer = ""
        common.gSQLUDL = ""
        common.gDBPassword = ""
        common.gDBName = sFile
        common.gInsideTrans = False
        common.pr_connect()
    End Sub

    'a control of a form by its name
    Private Shared Function fn_ctl(ByVal f As Form, ByVal sName As String) As Control
        Dim a() As Control = f.Controls.Find(sName, True)
        If a.Length = 0 Then Throw New Exception(f.Name & " has no control " & sName)
        Return a(0)
    End Function

    'a member of a form that is not a control (a grid view), read through the form's own property
    Private Shared Function fn_member(ByVal f As Form, ByVal sName As String) As Object
        Dim p As Reflection.PropertyInfo = f.GetType().GetProperty(sName, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
        If p Is Nothing Then Throw New Exception(f.Name & " has no member " & sName)
        Return p.GetValue(f, Nothing)
    End Function

    Private Shared Sub pr_click(ByVal f As Form, ByVal sButton As String)
        CType(fn_ctl(f, sButton), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Works the program's modal dialogs from a timer on the test's thread: each step waits for
    ''' the form it names to be the one on top, then acts on it. Message boxes are answered with
    ''' Yes (or OK) and their texts kept.
    ''' </summary>
    Private Class Driver
        Public ReadOnly Steps As New List(Of KeyValuePair(Of String, Action(Of Form)))
        Public ReadOnly Messages As New List(Of String)
        Public ReadOnly Seen As New List(Of String)
        Public ReadOnly Errors As New List(Of String)
        Private iStep As Integer
        Private WithEvents oTimer As Timer

        Public Sub Add(ByVal sForm As String, ByVal oAction As Action(Of Form))
            Steps.Add(New KeyValuePair(Of String, Action(Of Form))(sForm, oAction))
        End Sub

        Public ReadOnly Property Done As Boolean
            Get
                Return iStep >= Steps.Count And Errors.Count = 0
            End Get
        End Property

        'what the driver saw, for a failing assertion
        Public Function Report() As String
            Return "steps done: " & iStep & " of " & Steps.Count & "; forms seen: " & String.Join(", ", Seen) & "; messages: " & String.Join(" | ", Messages) & "; errors: " & String.Join(" | ", Errors)
        End Function

        ' the driver at work, for a test that times out
        Public Shared Current As Driver

        Public Sub Run(ByVal oBody As Action)
            Current = Me
            oTimer = New Timer()
            oTimer.Interval = 200
            oTimer.Start()
            Try
                oBody()
            Finally
                oTimer.Stop()
                oTimer.Dispose()
            End Try
        End Sub

        Private Function fn_top() As Form
            Dim fTop As Form = Nothing
            For Each f As Form In Application.OpenForms
                If f.Visible Then fTop = f
            Next
            Return fTop
        End Function

        Private Sub oTimer_Tick(sender As Object, e As EventArgs) Handles oTimer.Tick
            Dim f As Form = fn_top()
            If f Is Nothing Then Exit Sub
            If Not Seen.Contains(f.GetType().Name) Then Seen.Add(f.GetType().Name)
            If f.GetType().Name.Contains("MessageBox") Then
                pr_answer(f)
                Exit Sub
            End If
            If iStep < Steps.Count AndAlso f.GetType().Name = Steps(iStep).Key AndAlso f.IsHandleCreated Then
                Dim oAction As Action(Of Form) = Steps(iStep).Value
                Dim sStep As String = Steps(iStep).Key
                ' the step is counted before it acts, and it acts from the form's message queue
                ' rather than from this tick, so the timer goes on ticking (and drives the next
                ' dialog) while the step's own dialogs are open
                iStep += 1
                f.BeginInvoke(New MethodInvoker(Sub() pr_act(f, sStep, oAction)))
            End If
        End Sub

        Private Sub pr_act(ByVal f As Form, ByVal sStep As String, ByVal oAction As Action(Of Form))
            Try
                oAction(f)
            Catch ex As Exception
                ' a failing step closes its dialog, so the test ends and reports what failed
                Errors.Add(sStep & ": " & ex.ToString())
                f.DialogResult = DialogResult.Cancel
            End Try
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
                    If s = "Yes" Or (s = "OK" And oChosen Is Nothing) Then oChosen = c
                    If oChosen Is Nothing Then oChosen = c
                End If
            Next
            If oChosen IsNot Nothing Then
                oChosen.PerformClick()
            Else
                f.DialogResult = DialogResult.Yes
            End If
        End Sub

        Private Function fn_all(ByVal c As Control) As List(Of Control)
            Dim l As New List(Of Control)
            For Each cc As Control In c.Controls
                l.Add(cc)
                l.AddRange(fn_all(cc))
            Next
            Return l
        End Function
    End Class

    'a customer with one dog, a boarding service charged by the kind of animal with its rate, and a
    'run for dogs, as System Setup and the online import write them
    Private Shared Function fn_add_customer_with_pet(ByVal sSurname As String, ByVal sPet As String) As Integer
        common.fn_sql_write("insert into tblspecies (spec_desc) values ('Dog')")
        Dim iSpec As Integer = fn_scalar("select max(spec_no) from tblspecies")
        common.fn_sql_write("insert into tblbreed (breed_desc, breed_spec_no) values ('Labrador', " & iSpec & ")")
        Dim iBreed As Integer = fn_scalar("select max(breed_no) from tblbreed")
        common.fn_sql_write("insert into tblservice (srv_code, srv_desc, srv_bk_type, srv_bill_type, srv_inactive) values ('BOARD', 'Boarding', 'B', 'A', '')")
        Dim iSrv As Integer = fn_scalar("select max(srv_no) from tblservice")
        common.fn_sql_write("insert into tblrate (r_key, r_srv_no, r_srv_rate, r_peak, r_billtype) values (" & iSpec & ", " & iSrv & ", 15, '', 'A')")
        common.fn_sql_write("insert into tblrun (run_code, run_spec_no, run_max_no) values ('K1', " & iSpec & ", 1)")
        common.fn_sql_write("insert into tblcustomer (cust_title, cust_forename, cust_surname, cust_create_date) values ('Mrs', 'Ann', '" & sSurname & "', " & common.fn_SQLdate(Today) & ")")
        Dim iCust As Integer = fn_scalar("select max(cust_no) from tblcustomer")
        common.fn_sql_write("insert into tblpet (pet_cust_no, pet_name, pet_spec_no, pet_breed_no, pet_sex, pet_dob) values (" & iCust & ", '" & sPet & "', " & iSpec & ", " & iBreed & ", 'F', " & common.fn_SQLdate(Today.AddYears(-3)) & ")")
        ' what the main window's first tick does at start-up
        common.pr_set_rate_globals()
        Return iCust
    End Function

#End Region

    <Fact>
    Public Sub Customer_saved_through_the_form_is_read_back()
        pr_run_sta(Sub()
                       pr_connect_fresh()
                       Dim oDriver As New Driver
                       oDriver.Add("frmXCustomer", Sub(f)
                                                       fn_ctl(f, "txtForename").Text = "Jane"
                                                       fn_ctl(f, "txtSurname").Text = "Holloway"
                                                       fn_ctl(f, "txtAddr1").Text = "1 Mill Lane"
                                                       fn_ctl(f, "txtPostcode").Text = "LS1 4AB"
                                                       fn_ctl(f, "txtEmail1").Text = "jane@example.org"
                                                       fn_ctl(f, "txtWarning").Text = "Bites"
                                                       pr_click(f, "btnSave")
                                                   End Sub)
                       Dim oResult As DialogResult
                       Dim iCustNo As Integer
                       oDriver.Run(Sub()
                                       Dim frm As New frmXCustomer
                                       oResult = frm.ShowDialog("Add")
                                       iCustNo = common.gParamKey
                                   End Sub)
                       Assert.True(oDriver.Done, oDriver.Report())
                       Assert.Equal(DialogResult.OK, oResult)
                       Assert.True(iCustNo > 0)
                       Assert.Equal("Holloway", fn_scalar("select cust_surname from tblcustomer where cust_no=" & iCustNo))
                       Assert.Equal("jane@example.org", fn_scalar("select cust_email from tblcustomer where cust_no=" & iCustNo))

                       ' opened again to modify, the form shows what was saved; a change is saved over it
                       Dim sShown As String = ""
                       Dim oDriver2 As New Driver
                       oDriver2.Add("frmXCustomer", Sub(f)
                                                        sShown = fn_ctl(f, "txtSurname").Text & "|" & fn_ctl(f, "txtAddr1").Text & "|" & fn_ctl(f, "txtWarning").Text
                                                        fn_ctl(f, "txtAddr1").Text = "2 Mill Lane"
                                                        pr_click(f, "btnSave")
                                                    End Sub)
                       oDriver2.Run(Sub()
                                        Dim frm As New frmXCustomer
                                        oResult = frm.ShowDialog("Modify", iCustNo)
                                    End Sub)
                       Assert.Equal("Holloway|1 Mill Lane|Bites", sShown)
                       Assert.Equal(DialogResult.OK, oResult)
                       Assert.Equal("2 Mill Lane", fn_scalar("select cust_addr1 from tblcustomer where cust_no=" & iCustNo))
                       Assert.Equal(1, CInt(fn_scalar("select count(*) from tblcustomer where cust_surname='Holloway'")))
                   End Sub)
    End Sub

    <Fact>
    Public Sub Preferences_saved_through_the_form_are_read_back()
        pr_run_sta(Sub()
                       pr_connect_fresh()
                       Dim oDriver As New Driver
                       oDriver.Add("frmXPreferences", Sub(f)
                                                          fn_ctl(f, "txtSenderName").Text = "Holloway Kennels"
                                                          fn_ctl(f, "txtSMTPServer").Text = "127.0.0.1"
                                                          fn_ctl(f, "txtRate1").Text = "High"
                                                          pr_click(f, "btnOK")
                                                      End Sub)
                       Dim oResult As DialogResult
                       oDriver.Run(Sub()
                                       Dim frm As New frmXPreferences
                                       oResult = frm.ShowDialog(0)
                                   End Sub)
                       Assert.True(oDriver.Done, oDriver.Report())
                       Assert.Equal(DialogResult.OK, oResult)
                       Assert.Equal("Holloway Kennels", fn_scalar("select sys_value from tblsystem where sys_id='gPref653'"))
                       Assert.Equal("127.0.0.1", fn_scalar("select sys_value from tblsystem where sys_id='gPref650'"))
                       Assert.Equal("High", fn_scalar("select sys_value from tblsystem where sys_id='gPref181'"))

                       ' opened again, the form shows the saved values
                       Dim sShown As String = ""
                       Dim oDriver2 As New Driver
                       oDriver2.Add("frmXPreferences", Sub(f)
                                                           sShown = fn_ctl(f, "txtSenderName").Text & "|" & fn_ctl(f, "txtSMTPServer").Text & "|" & fn_ctl(f, "txtRate1").Text
                                                           pr_click(f, "btnCancel")
                                                       End Sub)
                       oDriver2.Run(Sub()
                                        Dim frm As New frmXPreferences
                                        oResult = frm.ShowDialog(0)
                                    End Sub)
                       Assert.Equal("Holloway Kennels|127.0.0.1|High", sShown)
                       Assert.Equal(DialogResult.Cancel, oResult)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Booking_made_through_the_wizard_is_saved()
        pr_run_sta(Sub()
                       pr_connect_fresh()
                       Dim iCust As Integer = fn_add_customer_with_pet("Rowntree", "Bess")
                       Dim dStart As Date = Today.AddDays(7)
                       Dim dEnd As Date = Today.AddDays(10)

                       Dim oDriver As New Driver
                       ' the customer and dates come from the screen that opened the wizard
                       oDriver.Add("frmXBooking", Sub(f) pr_click(f, "btnNext"))
                       oDriver.Add("frmXPet", Sub(f)
                                                  Dim oView As Object = fn_member(f, "viewPets")
                                                  oView.FocusedRowHandle = 0
                                                  oView.SetRowCellValue(0, "book_in", "Y")
                                                  pr_click(f, "btnNext")
                                              End Sub)
                       oDriver.Add("frmXService", Sub(f) pr_click(f, "btnNext"))
                       oDriver.Add("frmXRun", Sub(f) pr_click(f, "btnNext"))
                       oDriver.Add("frmXInvoice", Sub(f) pr_click(f, "btnNext"))
                       Dim oResult As DialogResult
                       oDriver.Run(Sub() oResult = common.pr_booking("Add", "Boarding", -1, iCust, dStart, dEnd, ""))

                       Assert.True(oDriver.Done, oDriver.Report())
                       Assert.Equal(DialogResult.OK, oResult)
                       Assert.Equal(1, CInt(fn_scalar("select count(*) from tblbooking where bk_cust_no=" & iCust)))
                       Assert.Equal(dStart, CDate(fn_scalar("select bk_start_date from tblbooking where bk_cust_no=" & iCust)))
                       Assert.Equal(dEnd, CDate(fn_scalar("select bk_end_date from tblbooking where bk_cust_no=" & iCust)))
                       Assert.Equal(1, CInt(fn_scalar("select count(*) from tblbookingitem, tblbooking where bi_bk_no=bk_no and bk_cust_no=" & iCust)))
                   End Sub)
    End Sub

    <Fact>
    Public Sub Wizard_refuses_a_leaving_date_before_the_arriving_date()
        pr_run_sta(Sub()
                       pr_connect_fresh()
                       Dim iCust As Integer = fn_add_customer_with_pet("Pickering", "Rex")
                       Dim bStayed As Boolean
                       Dim oDriver As New Driver
                       oDriver.Add("frmXBooking", Sub(f)
                                                      CType(fn_ctl(f, "dtpArriving"), Object).DateTime = Today.AddDays(5)
                                                      CType(fn_ctl(f, "dtpLeaving"), Object).DateTime = Today.AddDays(2)
                                                      pr_click(f, "btnNext")
                                                      ' the refusal keeps the first page open
                                                      bStayed = f.Visible And f.DialogResult = DialogResult.None
                                                      pr_click(f, "btnCancel")
                                                  End Sub)
                       Dim oResult As DialogResult
                       oDriver.Run(Sub() oResult = common.pr_booking("Add", "Boarding", -1, iCust, Today, Today, ""))

                       Assert.True(oDriver.Done, oDriver.Report())
                       Assert.True(bStayed)
                       Assert.Contains(oDriver.Messages, Function(s) s.Contains("leaving date is before the arriving date"))
                       Assert.Equal(DialogResult.Cancel, oResult)
                       Assert.Equal(0, CInt(fn_scalar("select count(*) from tblbooking where bk_cust_no=" & iCust)))
                   End Sub)
    End Sub

End Class
