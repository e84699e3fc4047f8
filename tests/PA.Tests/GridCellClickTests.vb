Imports System.Reflection

' Grid cells as a user clicks them. A document picked with a row's Browse… is saved with its path and
' deleting one of two document rows leaves the other as it was; in the booking wizard a pet ticked, unticked
' and ticked again is booked, with the pets grid still drawn.
Public Class GridCellClickTests

    ' a left click on a grid cell, as the mouse gives it to the grid
    Friend Shared Sub pr_click(ByVal f As Form, ByVal sGrid As String, ByVal sCol As String, ByVal iRow As Integer)
        Dim dgv As DataGridView = CType(UiDriver.fn_ctl(f, sGrid), Control).Controls.OfType(Of DataGridView)().First()
        Dim r As Rectangle = dgv.GetCellDisplayRectangle(dgv.Columns(sCol).Index, iRow, False)
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0)
        For Each sOn As String In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            GetType(DataGridView).GetMethod(sOn, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(dgv, New Object() {e})
        Next
    End Sub

    ' two documents typed in, the second's file picked with Browse…, the first removed while its description is
    ' being edited
    <Fact>
    Public Sub CustomerDocumentPickedWithBrowseIsSavedWithItsPath()
        UiDriver.pr_fresh()
        ' in a folder of its own: Mono's open dialog, shown in a folder with pictures, can deadlock when closed while it makes their thumbnails
        Dim sFile As String = IO.Path.Combine(IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "pa_doc_" & Guid.NewGuid.ToString("N"))).FullName, "insurance.txt")
        IO.File.WriteAllText(sFile, "insurance")
        UiDriver.fn_run(Sub() Call New frmXCustomer().ShowDialog("Add"), "frmXCustomer",
                    Sub(f)
                        UiDriver.fn_ctl(f, "txtSurname").Text = "Smith"
                        UiDriver.fn_ctl(f, "tab").SelectedTabPage = UiDriver.fn_ctl(f, "tabdocuments")
                        Dim dgv As DataGridView = CType(UiDriver.fn_ctl(f, "gcDocs"), Control).Controls.OfType(Of DataGridView)().First()
                        UiDriver.fn_ctl(f, "mnuDocsAdd").PerformClick() : UiDriver.fn_ctl(f, "mnuDocsAdd").PerformClick()
                        pr_click(f, "gcDocs", "GridColumn25", 0) : dgv.EditingControl.Text = "Card"
                        pr_click(f, "gcDocs", "GridColumn25", 1) : dgv.EditingControl.Text = "Insurance"
                        ' Browse…: the open dialog (the next step) picks the file as its Open button does
                        BookingTests.fn_member(f, "dlgFind").FileName = sFile
                        pr_click(f, "gcDocs", "GridColumn24", 1)
                        pr_click(f, "gcDocs", "GridColumn25", 0)
                        UiDriver.fn_ctl(f, "mnuDocsRemove").PerformClick()
                        UiDriver.fn_ctl(f, "btnSave").PerformClick()
                    End Sub,
                    "DialogForm", Sub(fd As Form)
                                      Dim oDlg As FileDialog = Application.OpenForms.OfType(Of frmXCustomer)().First().dlgFind
                                      GetType(FileDialog).GetMethod("CleanupOnClose", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(oDlg, Nothing)
                                      fd.DialogResult = DialogResult.OK
                                  End Sub)
        Assert.Equal("Insurance|" & sFile, fn_scalar("select group_concat(cd_desc || '|' || cd_path) from tblcustdocument"))
    End Sub

    ' on the wizard's pet step Bess is ticked, unticked and ticked again and Rex ticked and unticked, the grid
    ' drawn after each click; Finish books Bess alone
    <Fact>
    Public Sub WizardBooksOnlyThePetsTickedAfterTickingAndUnticking()
        UiDriver.pr_fresh()
        UiDriver.pr_dog_and_vet()
        common.fn_sql_write("insert into tblservice (srv_code, srv_desc, srv_bk_type, srv_bill_type, srv_inactive) values ('BOARD', 'Boarding', 'B', 'A', '')")
        common.fn_sql_write("insert into tblrate (r_key, r_srv_no, r_srv_rate, r_peak, r_billtype) values (1, 1, 15, '', 'A')")
        common.fn_sql_write("insert into tblrun (run_code, run_spec_no, run_max_no, run_rs_no, run_rt_no, run_inactive) values ('K1', 1, 2, -1, -1, '')")
        common.fn_sql_write("insert into tblrunspec (rsp_run_no, rsp_spec_no) values (1, 1)")
        common.fn_sql_write("insert into tblcustomer (cust_surname, cust_create_date) values ('Smith', " & common.fn_SQLdate(Today) & ")")
        For Each sPet As String In {"Bess", "Rex"}
            common.fn_sql_write("insert into tblpet (pet_cust_no, pet_name, pet_spec_no, pet_breed_no, pet_sex, pet_dob) values (1, '" & sPet & "', 1, 1, 'F', " & common.fn_SQLdate(Today.AddYears(-3)) & ")")
        Next
        common.pr_set_rate_globals()
        Dim fnNext As Action(Of Form) = Sub(f) UiDriver.fn_ctl(f, "btnNext").PerformClick()
        Dim aMsgs = UiDriver.fn_run(Sub() common.pr_booking("Add", "Boarding", -1, 1, Today.AddDays(7), Today.AddDays(10), ""),
                                "frmXBooking", fnNext,
                                "frmXPet", Sub(f)
                                               Dim dgv As DataGridView = CType(UiDriver.fn_ctl(f, "gcPets"), Control).Controls.OfType(Of DataGridView)().First()
                                               For Each iRow As Integer In {0, 0, 0, 1, 1}
                                                   pr_click(f, "gcPets", "GridColumn3", iRow)
                                                   dgv.DrawToBitmap(New Bitmap(dgv.Width, dgv.Height), New Rectangle(0, 0, dgv.Width, dgv.Height))
                                               Next
                                               fnNext(f)
                                           End Sub,
                                "frmXService", fnNext, "frmXRun", fnNext, "frmXInvoice", fnNext)
        Assert.Empty(aMsgs)
        Assert.Equal("Bess", fn_scalar("select group_concat(pet_name) from tblbookingitem, tblpet where bi_pet_no=pet_no"))
    End Sub

End Class
