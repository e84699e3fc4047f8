' Future rates and re-pricing, peak/low dates, user rights, collar/label layouts and their printing, and run
' maps, through the forms System Setup, Date Ranges and the Filing screen open. The driver is UiDriver.
Public Class RatesRightsAndLayoutTests

    ' a dog boarding from today for three nights with a WASH service (billed by animal) each day, at 20 standard, 25 peak
    Private Shared Function fn_booking_with_service() As Integer
        UiDriver.pr_fresh()
        UiDriver.pr_dog_and_vet()
        common.fn_sql_write("insert into tblcustomer (cust_surname) values ('Smith')")
        common.fn_sql_write("insert into tblpet (pet_name, pet_cust_no, pet_spec_no, pet_breed_no) values ('Rex', 1, 1, 1)")
        common.fn_sql_write("insert into tblservice (srv_code, srv_desc, srv_bk_type, srv_bill_type, srv_inactive) values ('WASH', 'Wash', 'B', 'A', '')")
        Dim iSrv As Integer = CInt(fn_scalar("select max(srv_no) from tblservice"))
        UiDriver.pr_booking(1, 1)
        For i As Integer = 0 To 3
            common.fn_sql_write("insert into tblserviceitem (si_bk_no, si_pet_no, si_srv_no, si_date, si_units, si_peak) values (1, 1, " & iSrv & ", " & common.fn_SQLdate(Date.Today.AddDays(i)) & ", 1, '')")
        Next
        common.fn_sql_write("insert into tblrate (r_key, r_srv_no, r_srv_rate, r_peak, r_billtype) values (1, " & iSrv & ", 20, '', 'A')")
        common.fn_sql_write("insert into tblrate (r_key, r_srv_no, r_srv_rate, r_peak, r_billtype) values (1, " & iSrv & ", 25, 'P', 'A')")
        ' the rate types in use, as the start works them out
        common.pr_set_rate_globals()
        Return iSrv
    End Function

    ' ticking future rates copies the current ones with the future date; a peak day set in Date Ranges
    ' and "Update Bookings ..." there re-prices the booking: the peak day at the peak rate, the others at the standard one.
    <Fact>
    Public Sub Future_rates_copied_then_peak_day_repriced_by_update_bookings()
        Dim iSrv As Integer = fn_booking_with_service()
        Dim aMsgs = UiDriver.fn_run(Sub()
                                    Dim f As New frmXSystemSetup
                                    f.Show()
                                    Application.DoEvents()
                                    UiDriver.fn_ctl(f, "lstSetup").SelectedItem = "Rates (Future)"
                                    Application.DoEvents()
                                    ' the tick as a click gives it: checked, then the box's handler
                                    UiDriver.fn_ctl(f, "chkFuture").Checked = True
                                    f.GetType().GetMethod("chkFuture_CheckStateChanged", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {Nothing, EventArgs.Empty})
                                    Application.DoEvents()
                                    f.Close()
                                End Sub)
        Assert.Contains("Creating future rates using current rate values ...", aMsgs)
        Assert.Equal(2, CInt(fn_scalar("select count(*) from tblrate where r_date is not null and r_srv_no=" & iSrv)))
        Assert.Equal(2, CInt(fn_scalar("select count(*) from tblrate where r_date is null and r_srv_no=" & iSrv)))

        aMsgs = UiDriver.fn_run(Sub() Call New frmXPeakDateRange().ShowDialog(),
                            "frmXPeakDateRange", Sub(f)
                                                     UiDriver.fn_ctl(f, "dtpFrom").DateTime = Date.Today.AddDays(1)
                                                     UiDriver.fn_ctl(f, "dtpTo").DateTime = Date.Today.AddDays(1)
                                                     UiDriver.fn_ctl(f, "rgSet").EditValue = "P"
                                                     UiDriver.fn_ctl(f, "btnSet").PerformClick()
                                                     RecentDatabaseListTests.pr_click_drawn(f, "Update Bookings ...")
                                                     f.Close()
                                                 End Sub,
                            "frmXRateChange", Sub(f)
                                                  UiDriver.fn_ctl(f, "rg").EditValue = 0
                                                  UiDriver.fn_ctl(f, "btnApply").PerformClick()
                                              End Sub)
        Assert.Equal("P", fn_scalar("select h_state from tblholiday where h_date=" & common.fn_SQLdate(Date.Today.AddDays(1))))
        Assert.Contains("Invoice items integrity check reports ok.", aMsgs)
        Assert.Equal("P", fn_scalar("select si_peak from tblserviceitem where si_date=" & common.fn_SQLdate(Date.Today.AddDays(1))))
        Assert.Equal("3x20;1x25P", fn_scalar("select group_concat(ii_quantity || 'x' || ii_rate || ii_peak, ';') from (select * from tblinvitem order by ii_peak)"))
    End Sub

    ' "Update Bookings ..." re-prices with the changed current rate; the future rate keeps its own date and value
    <Fact>
    Public Sub Rate_change_reprices_with_the_current_rate_and_keeps_the_future_one()
        Dim iSrv As Integer = fn_booking_with_service()
        common.fn_sql_write("insert into tblrate (r_key, r_srv_no, r_srv_rate, r_peak, r_billtype, r_date) values (1, " & iSrv & ", 30, '', 'A', " & common.fn_SQLdate(Date.Today.AddDays(30)) & ")")
        common.fn_sql_write("update tblrate set r_srv_rate=22 where r_date is null and r_peak=''")
        UiDriver.fn_run(Sub() Call New frmXRateChange().ShowDialog(),
                    "frmXRateChange", Sub(f)
                                          UiDriver.fn_ctl(f, "rg").EditValue = 0
                                          UiDriver.fn_ctl(f, "btnApply").PerformClick()
                                      End Sub)
        Assert.Equal("4x22", fn_scalar("select group_concat(ii_quantity || 'x' || ii_rate, ';') from tblinvitem"))
        Assert.Equal(30, CInt(fn_scalar("select r_srv_rate from tblrate where r_date is not null")))
    End Sub

    ' unticking System Setup for a user stores the denial, and that user is refused the menu
    <Fact>
    Public Sub Security_denies_the_unticked_menu_to_that_user_only()
        UiDriver.pr_fresh()
        common.fn_sql_write("insert into tbluser (u_init, u_name, u_password) values ('JB', 'Jo Bloggs', '')")
        Dim iUser As Integer = CInt(fn_scalar("select max(u_no) from tbluser"))
        UiDriver.fn_run(Sub() Call New frmXSecurity().ShowDialog(iUser),
                    "frmXSecurity", Sub(f)
                                        UiDriver.fn_ctl(f, "lstMenus").SetItemChecked(0, False)
                                        UiDriver.fn_ctl(f, "btnOK").PerformClick()
                                    End Sub)
        Assert.Equal("100", CStr(fn_scalar("select group_concat(sec_code) from tblsecurity where sec_u_no=" & iUser)))
        Try
            common.gUser = "JB"
            Dim bAllowed As Boolean = True
            Dim aMsgs = UiDriver.fn_run(Sub() bAllowed = common.fn_access_allowed(common.access_index.C_ACCESS_SYSTEMSETUP, True))
            Assert.False(bAllowed)
            Assert.Contains("Access denied - this option is disabled for 'JB'.", aMsgs)
            Assert.True(common.fn_access_allowed(common.access_index.C_ACCESS_PREFERENCES))
            common.gUser = "AD"
            Assert.True(common.fn_access_allowed(common.access_index.C_ACCESS_SYSTEMSETUP))
        Finally
            common.gUser = ""
        End Try
    End Sub

    ' a stored denial of the Query menu (code 217) shows unticked when the screen opens again, so saving keeps it
    <Fact>
    Public Sub Security_keeps_a_denied_Query_menu_when_saved_again()
        UiDriver.pr_fresh()
        common.fn_sql_write("insert into tbluser (u_init, u_name, u_password) values ('JB', 'Jo Bloggs', '')")
        Dim iUser As Integer = CInt(fn_scalar("select max(u_no) from tbluser"))
        common.fn_sql_write("insert into tblsecurity (sec_u_no, sec_code) values (" & iUser & ", 217)")
        UiDriver.fn_run(Sub() Call New frmXSecurity().ShowDialog(iUser),
                    "frmXSecurity", Sub(f) UiDriver.fn_ctl(f, "btnOK").PerformClick())
        Assert.Equal(1, CInt(fn_scalar("select count(*) from tblsecurity where sec_code=217 and sec_u_no=" & iUser)))
    End Sub

    ' a collar layout placed cell by cell is saved with its fields, and printing it for a pet on the PDF printer
    ' keeps the size ticked as the pet's default
    <Fact>
    Public Sub Collar_layout_saved_and_printed_for_a_pet()
        UiDriver.pr_fresh()
        UiDriver.pr_dog_and_vet()
        common.fn_sql_write("insert into tblcustomer (cust_surname) values ('Smith')")
        common.fn_sql_write("insert into tblpet (pet_name, pet_cust_no, pet_spec_no, pet_breed_no) values ('Rex', 1, 1, 1)")
        UiDriver.fn_run(Sub() Call New frmXCollar().ShowDialog("Add", "C"),
                    "frmXCollar", Sub(f)
                                      UiDriver.fn_ctl(f, "txtCollar").Text = "Standard"
                                      UiDriver.fn_ctl(f, "chkDefault").Checked = True
                                      UiDriver.fn_ctl(f, "cmbField").SelectedItem = "Pet Name"
                                      f.GetType().GetMethod("pr_doubleclick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {UiDriver.fn_ctl(f, "lbl1")})
                                      UiDriver.fn_ctl(f, "btnOK").PerformClick()
                                  End Sub)
        Assert.Equal("Standard|Y|C", fn_scalar("select collar_desc || '|' || collar_default || '|' || collar_type from tblcollar"))
        Assert.Equal("Pet Name|1", fn_scalar("select cf_desc || '|' || cf_position from tblcollarfields"))
        If Not Drawing.Printing.PrinterSettings.InstalledPrinters.Cast(Of String).Contains("PDF") Then Exit Sub
        UiDriver.fn_run(Sub() Call New frmXPrintCollar().ShowDialog(1, "C"),
                    "frmXPrintCollar", Sub(f)
                                           UiDriver.fn_ctl(f, "cmbPrinter").SelectedItem = "PDF"
                                           UiDriver.fn_ctl(f, "cmbSize").SelectedIndex = 1
                                           UiDriver.fn_ctl(f, "chkDefault").Checked = True
                                           UiDriver.fn_ctl(f, "btnPrint").PerformClick()
                                       End Sub)
        Assert.Equal(12, CInt(fn_scalar("select pet_collar_size from tblpet")))
    End Sub

    ' a run map loaded from an image keeps the picture and the runs placed on it, as fractions of its size
    <Fact>
    Public Sub Run_map_saved_with_its_picture_and_placed_runs()
        UiDriver.pr_fresh()
        UiDriver.pr_dog_and_vet()
        common.fn_sql_write("insert into tblrun (run_code, run_spec_no, run_max_no, run_inactive) values ('K1', 1, 1, '')")
        UiDriver.fn_run(Sub() Call New frmXRunMap().ShowDialog("Add"),
                    "frmXRunMap", Sub(f)
                                      UiDriver.fn_ctl(f, "picMap").Image = New Drawing.Bitmap(400, 300)
                                      UiDriver.fn_ctl(f, "txtName").Text = "Main block"
                                      Dim cmb = UiDriver.fn_ctl(f, "cmbRunCode")
                                      For i As Integer = 0 To cmb.Properties.Items.Count - 1
                                          If cmb.Properties.Items(i).ToString() = "K1" Then cmb.SelectedIndex = i
                                      Next
                                      UiDriver.fn_ctl(f, "btnAdd").PerformClick()
                                      f.GetType().GetMethod("picMap_MouseUp", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {Nothing, New MouseEventArgs(MouseButtons.Left, 1, 100, 60, 0)})
                                      UiDriver.fn_ctl(f, "btnOK").PerformClick()
                                  End Sub)
        Assert.Equal("Main block", fn_scalar("select rm_name from tblrunmap"))
        Assert.True(CInt(fn_scalar("select length(rm_map) from tblrunmap")) > 0)
        Assert.Equal(1, CInt(fn_scalar("select count(*) from tblrunmapcode, tblrun where rmc_run_no=run_no and run_code='K1' and rmc_x > 0 and rmc_y > 0")))
    End Sub
End Class
