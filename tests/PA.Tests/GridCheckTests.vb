' The pet screen's Medication grid: its AM / Noon tick boxes post the editor's "Y" / "N" when the grid ends
' their edit, as the pet is saved.
Public Class GridCheckTests

    <Fact>
    Public Sub MedicationTimesTickedOnThePetScreenAreSavedAsYN()
        UiDriver.pr_fresh()
        UiDriver.pr_dog_and_vet()
        common.fn_sql_write("insert into tblcustomer (cust_surname) values ('Smith')")
        Dim iCust As Integer = fn_scalar("select cust_no from tblcustomer")
        UiDriver.fn_run(Sub() Call New frmXPetDetails().ShowDialog("Add", iCust), "frmXPetDetails",
                    Sub(f)
                        UiDriver.fn_ctl(f, "txtName").Text = "Rex"
                        UiDriver.fn_ctl(f, "cmbAnimal").SelectedIndex = 0
                        UiDriver.fn_ctl(f, "cmbBreed").SelectedIndex = 0
                        UiDriver.fn_ctl(f, "tab").SelectedTabPage = UiDriver.fn_ctl(f, "tabmedic")
                        Dim m = UiDriver.fn_ctl(f, "viewMedic")
                        UiDriver.fn_ctl(f, "mnuMedicAdd").PerformClick() : m.CloseEditor() : m.SetFocusedRowCellValue("pm_medic_notes", "Metacam")
                        Dim dgv As DataGridView = CType(UiDriver.fn_ctl(f, "gcMedic"), Control).Controls.OfType(Of DataGridView)().First()
                        ' AM ticked, Noon entered and left unticked: the grid ends each edit with the box's state
                        For Each sCol As String In {"GridColumn12", "GridColumn13"}
                            dgv.CurrentCell = dgv(sCol, 0)
                            dgv.BeginEdit(False)
                            If sCol = "GridColumn12" Then
                                CType(dgv.CurrentCell, IDataGridViewEditingCell).EditingCellFormattedValue = True
                                CType(dgv.CurrentCell, IDataGridViewEditingCell).EditingCellValueChanged = True
                            End If
                            dgv.EndEdit()
                        Next
                        Assert.Equal(True, dgv("GridColumn12", 0).FormattedValue)
                        UiDriver.fn_ctl(f, "btnSave").PerformClick()
                    End Sub)
        Assert.Equal("Y|N|Metacam", fn_scalar("select pm_medic_am || '|' || pm_medic_noon || '|' || pm_medic_notes from tblpetmedic"))
    End Sub
End Class
