' Issue 16 (the work screens), leftovers: the filing cabinet lists a booking the wizard saved, with its invoice.
Public Class Issue16bTests

    ' job 23: a booking as the wizard saves it is listed on the Bookings and the Invoices tabs at the first opening
    <Fact>
    Public Sub FilingCabinetListsTheBookingAndItsInvoice()
        Issue17Tests.pr_run_sta(Sub()
                                    Dim iCust As Integer = Issue17Tests.fn_customer_with_dog()
                                    preferences.pr_read_prefs()
                                    Dim iBkNo As Integer = Issue17Tests.fn_booking(iCust)
                                    Dim f As New frmXMainFiling
                                    f.Show()
                                    Application.DoEvents()
                                    f.tabFiling.SelectedTabPage = f.tabFiling.TabPages.Cast(Of DevExpress.XtraTab.XtraTabPage).First(Function(p) p.Name = "tabbookings")
                                    Application.DoEvents()
                                    Dim oView As Object = Issue17Tests.fn_member(f, "viewBookings")
                                    Assert.Equal(1, CInt(oView.RowCount))
                                    Assert.Equal(iBkNo, CInt(oView.GetRowCellValue(0, "bk_no")))
                                    f.tabFiling.SelectedTabPage = f.tabFiling.TabPages.Cast(Of DevExpress.XtraTab.XtraTabPage).First(Function(p) p.Name = "tabinvoices")
                                    Application.DoEvents()
                                    oView = Issue17Tests.fn_member(f, "viewInvoices")
                                    Assert.Equal(1, CInt(oView.RowCount))
                                    Assert.Equal(iBkNo, CInt(oView.GetRowCellValue(0, "bk_no")))
                                    f.Close()
                                End Sub)
    End Sub

End Class
