' The work screens: the filing cabinet lists a booking the wizard saved, with its invoice.
Public Class WorkScreenBookingTests

    ' a booking as the wizard saves it is listed on the Bookings and the Invoices tabs at the first opening
    <Fact>
    Public Sub FilingCabinetListsTheBookingAndItsInvoice()
        pr_run_sta(Sub()
                                    Dim iCust As Integer = BookingTests.fn_customer_with_dog()
                                    preferences.pr_read_prefs()
                                    Dim iBkNo As Integer = BookingTests.fn_booking(iCust)
                                    common.fn_sql_write("insert into tblrun (run_code, run_spec_no, run_max_no, run_rs_no, run_rt_no, run_inactive) values ('K2', " & fn_scalar("select max(spec_no) from tblspecies") & ", 2, -1, -1, '')")
                                    Dim iRun2 As Integer = fn_scalar("select max(run_no) from tblrun")
                                    common.fn_sql_write("insert into tblrunspec (rsp_run_no, rsp_spec_no) values (" & iRun2 & ", " & fn_scalar("select max(spec_no) from tblspecies") & ")")
                                    Dim f As New frmXMainFiling
                                    f.Show()
                                    Application.DoEvents()
                                    f.tabFiling.SelectedTabPage = f.tabFiling.TabPages.Cast(Of DevExpress.XtraTab.XtraTabPage).First(Function(p) p.Name = "tabbookings")
                                    Application.DoEvents()
                                    Dim oView As Object = BookingTests.fn_member(f, "viewBookings")
                                    Assert.Equal(1, CInt(oView.RowCount))
                                    Assert.Equal(iBkNo, CInt(oView.GetRowCellValue(0, "bk_no")))
                                    f.tabFiling.SelectedTabPage = f.tabFiling.TabPages.Cast(Of DevExpress.XtraTab.XtraTabPage).First(Function(p) p.Name = "tabinvoices")
                                    Application.DoEvents()
                                    oView = BookingTests.fn_member(f, "viewInvoices")
                                    Assert.Equal(1, CInt(oView.RowCount))
                                    Assert.Equal(iBkNo, CInt(oView.GetRowCellValue(0, "bk_no")))
                                    f.Close()
                                End Sub)
    End Sub

    ' the Run View shows the pet in its run, and dragging the cell to another run's row moves it there
    <Fact>
    Public Sub RunViewShowsThePetAndDragMovesItToAnotherRun()
        pr_run_sta(Sub()
                                    Dim iCust As Integer = BookingTests.fn_customer_with_dog()
                                    preferences.pr_read_prefs()
                                    ' the booking as the wizard's run step and Finish leave it: allocated, every night in K1
                                    Dim iBkNo As Integer = BookingTests.fn_booking(iCust)
                                    common.fn_sql_write("insert into tblrun (run_code, run_spec_no, run_max_no, run_rs_no, run_rt_no, run_inactive) values ('K2', " & fn_scalar("select max(spec_no) from tblspecies") & ", 2, -1, -1, '')")
                                    Dim iRun2 As Integer = fn_scalar("select max(run_no) from tblrun")
                                    common.fn_sql_write("insert into tblrunspec (rsp_run_no, rsp_spec_no) values (" & iRun2 & ", " & fn_scalar("select max(spec_no) from tblspecies") & ")")
                                    common.fn_sql_write("update tblbooking set bk_alloc='Y', bk_run_lock='' where bk_no=" & iBkNo)
                                    common.fn_sql_write("update tblrunoccupancy set ro_ignore='', ro_gap='', ro_isolated='' where ro_bk_no=" & iBkNo)
                                    Dim f As New frmXMainFiling
                                    f.Show()
                                    Application.DoEvents()
                                    f.tabFiling.SelectedTabPage = f.tabFiling.TabPages.Cast(Of DevExpress.XtraTab.XtraTabPage).First(Function(p) p.Name = "tabrunview")
                                    Application.DoEvents()
                                    ' the animal chosen in the Run View's combo
                                    Dim cmb As DevExpress.XtraEditors.ComboBoxEdit = BookingTests.fn_member(f, "cmbDailyViewAnimal")
                                    For i As Integer = 0 To cmb.Properties.Items.Count - 1
                                        If CType(cmb.Properties.Items(i), common.comboPair).Value = CInt(fn_scalar("select max(spec_no) from tblspecies")) Then cmb.SelectedIndex = i
                                    Next
                                    ' Allocations, as the radio shows it (a saved "Counts" of an earlier closing may hold)
                                    BookingTests.fn_member(f, "radRunView").EditValue = "Allocations"
                                    Application.DoEvents()
                                    Dim oView As Object = BookingTests.fn_member(f, "viewDaily")
                                    Dim iRow1 As Integer = -1, iRow2 As Integer = -1
                                    For r As Integer = 0 To oView.RowCount - 1
                                        If CStr(oView.GetRowCellValue(r, "run_code")) = "K1" Then iRow1 = r
                                        If CStr(oView.GetRowCellValue(r, "run_code")) = "K2" Then iRow2 = r
                                    Next
                                    Assert.True(iRow1 >= 0 And iRow2 >= 0, "rows: " & oView.RowCount)
                                    Assert.Contains("Bess", CStr(oView.GetRowCellValue(iRow1, oView.Columns(1))))
                                    ' drag today's cell of K1 onto K2's
                                    Dim oInfo As Object = oView.GetViewInfo()
                                    Dim rc1 As Rectangle = oInfo.GetGridCellInfo(iRow1, oView.Columns(1)).Bounds
                                    Dim rc2 As Rectangle = oInfo.GetGridCellInfo(iRow2, oView.Columns(1)).Bounds
                                    Dim tView As Type = oView.GetType()
                                    Dim fl As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public
                                    tView.GetMethod("RaiseMouseDown", fl).Invoke(oView, New Object() {New MouseEventArgs(MouseButtons.Left, 1, rc1.X + 5, rc1.Y + 5, 0)})
                                    tView.GetMethod("RaiseMouseUp", fl).Invoke(oView, New Object() {New MouseEventArgs(MouseButtons.Left, 1, rc2.X + 5, rc2.Y + 5, 0)})
                                    Assert.Equal(iRun2, CInt(fn_scalar("select ro_run_no from tblrunoccupancy where ro_bk_no=" & iBkNo & " and ro_date=" & common.fn_SQLdate(Today))))
                                    f.Close()
                                    ' the next opening shows the allocations again
                                    Assert.Equal("Allocations", inifile.fn_ini_read("frmXMainFiling", "viewAllocs"))
                                End Sub)
    End Sub

    ' the diary's "Screen > Properties ..." opens the booking of the selected appointment; the note typed there is saved on it
    <Fact>
    Public Sub DiaryScreenPropertiesOpensTheAppointmentsBooking()
        Dim iBk As Integer = WorkScreenTests.fn_grooming_today()
        UiDriver.fn_run(Sub()
                        Dim f As New frmXMainAvailability
                        f.Show()
                        Application.DoEvents()
                        f.pr_set_tab_page("Grooming")
                        Application.DoEvents()
                        Dim oList As ListView = CType(UiDriver.fn_ctl(f, "SchedulerControl1"), Control).Controls.OfType(Of ListView)().First()
                        oList.Items(oList.Items.Count - 1).Selected = True
                        GetType(frmXMainAvailability).GetMethod("pr_popup_properties", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, New Object() {Nothing, EventArgs.Empty})
                        f.Close()
                    End Sub, "frmXBkProp", CType(Sub(fp As Form)
                                                     UiDriver.fn_ctl(fp, "memoNotes").Text = "Nervous with dryers"
                                                     UiDriver.fn_ctl(fp, "btnOK").PerformClick()
                                                 End Sub, Action(Of Form)))
        Assert.Equal("Nervous with dryers", fn_scalar("select bk_memo from tblbooking where bk_no=" & iBk))
    End Sub

    ' a booking's reminder task given "Reminder > 1 day" from the To Do menu is saved with that reminder
    <Fact>
    Public Sub ToDoBookingTaskGivenAReminderKeepsIt()
        UiDriver.pr_fresh()
        preferences.gPrefs(147) = "2"
        preferences.gPrefs(148) = "before start date"
        UiDriver.fn_run(Sub()
                        Dim f As New frmXMainToDo
                        f.Show()
                        Application.DoEvents()
                        f.pr_provisional_reminder(7, 3, "Smith", Date.Today.AddDays(5), "")
                        Application.DoEvents()
                        Dim oSch As Object = UiDriver.fn_ctl(f, "schTasks")
                        oSch.Start = Date.Today.AddDays(3)
                        Dim oList As ListView = CType(oSch, Control).Controls.OfType(Of ListView)().First()
                        oList.Items(oList.Items.Count - 1).Selected = True
                        GetType(frmXMainToDo).GetMethod("pr_popup_1day", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, New Object() {Nothing, EventArgs.Empty})
                        Application.DoEvents()
                        f.Close()
                    End Sub)
        Assert.Equal("Reminder: 1 day|7", fn_scalar("select Description || '|' || tsk_bk_no from tblscheduletask"))
        Assert.Contains("TimeBeforeStart=""1.00:00:00""", CStr(fn_scalar("select ReminderInfo from tblscheduletask")))
    End Sub

End Class
