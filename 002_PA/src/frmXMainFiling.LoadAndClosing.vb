' Persists the main filing form's view choices in an ini store on close and restores them on load,
' with each key written under a section named after the form. FormClosing writes option flags as
' "Y" or an empty string, the daily-view span and mode, the status filter buttons, nine sets of
' search text, field name and search option, and the grid layouts. Load reads the same keys back
' and applies defaults where nothing was saved. It also fills the combos and only then calls
' pr_refresh_all, so the refresh sees the restored state.
Namespace PA
Partial Public Class frmXMainFiling
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub frmXMainFiling_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Flags are stored as "Y" when checked and as an empty string otherwise. Load turns them
        ' back into booleans by comparing with "Y", so any other stored text reads as unchecked.
        inifile.pr_ini_write(Name, "chkCheckedOut", IIf(mnuDailyOptionsShowCheckedOut.Checked, "Y", ""))
        inifile.pr_ini_write(Name, "chkTimes", IIf(mnuDailyOptionsInOutTimes.Checked, "Y", ""))
        inifile.pr_ini_write(Name, "chkCustomerName", IIf(mnuDailyOptionsCustomerNameFirst.Checked, "Y", ""))
        inifile.pr_ini_write(Name, "chkMergeCells", IIf(mnuDailyOptionsMergeCells.Checked, "Y", ""))

        inifile.pr_ini_write(Name, "runViewSpan", cmbDailySpan.SelectedItem)

        If sRunViewRowHeight <> "" Then
            ' The row height is kept per species. The key ends with the Value of the selected
            ' comboPair, so with spec_no 3 selected the key is "runViewRowHeight_3". The cast
            ' expects a species to be selected in the animal combo.
            inifile.pr_ini_write(Name, "runViewRowHeight_" & CType(cmbDailyViewAnimal.SelectedItem, common.comboPair).Value, viewDaily.RowHeight)
        End If

        ' Only two words are ever written here. On load, anything other than "Counts" becomes
        ' Allocations, including a missing key.
        If mnuDailyViewAllocations.Checked Then
            inifile.pr_ini_write(Name, "viewAllocs", "Allocations")
        Else
            inifile.pr_ini_write(Name, "viewAllocs", "Counts")
        End If

        ' An unchecked button is written as an empty string. If every button is saved unchecked,
        ' Load cannot tell this apart from a first run and checks them all again.
        inifile.pr_ini_write(Name, "btnBookings", IIf(btnBookings.Checked, "Y", ""))
        inifile.pr_ini_write(Name, "btnConfirmed", IIf(btnConfirmed.Checked, "Y", ""))
        inifile.pr_ini_write(Name, "btnCancelled", IIf(btnCancelled.Checked, "Y", ""))
        inifile.pr_ini_write(Name, "btnNoShow", IIf(btnNoShow.Checked, "Y", ""))
        inifile.pr_ini_write(Name, "btnProvisional", IIf(btnProvisional.Checked, "Y", ""))
        inifile.pr_ini_write(Name, "btnStandBy", IIf(btnStandBy.Checked, "Y", ""))
        inifile.pr_ini_write(Name, "btnOnline", IIf(btnOnline.Checked, "Y", ""))

        inifile.pr_ini_write(Name, "bookingsSearch", sBookingsSearch)
        inifile.pr_ini_write(Name, "bookingsFieldName", sBookingsFieldName)
        ' This saves the option button's caption. Load reads it back into the sXSearchOption
        ' variables, not straight into the button.
        inifile.pr_ini_write(Name, "bookingsSearchOption", btnSearchBookingsOptions.Text)

        inifile.pr_ini_write(Name, "customersSearch", sCustomersSearch)
        inifile.pr_ini_write(Name, "customersFieldName", sCustomersFieldName)
        inifile.pr_ini_write(Name, "customersSearchOption", btnSearchCustomersOptions.Text)

        inifile.pr_ini_write(Name, "petsSearch", sPetsSearch)
        inifile.pr_ini_write(Name, "petsFieldName", sPetsFieldName)
        inifile.pr_ini_write(Name, "petsSearchOption", btnSearchPetsOptions.Text)

        inifile.pr_ini_write(Name, "invoicesSearch", sInvoicesSearch)
        inifile.pr_ini_write(Name, "invoicesFieldName", sInvoicesFieldName)
        inifile.pr_ini_write(Name, "invoicesSearchOption", btnSearchInvoicesOptions.Text)

        inifile.pr_ini_write(Name, "adhocsSearch", sAdhocsSearch)
        inifile.pr_ini_write(Name, "adhocsFieldName", sAdhocsFieldName)
        inifile.pr_ini_write(Name, "adhocsSearchOption", btnSearchAdhocsOptions.Text)

        inifile.pr_ini_write(Name, "pmtsSearch", sPmtsSearch)
        inifile.pr_ini_write(Name, "pmtsFieldName", sPmtsFieldName)
        inifile.pr_ini_write(Name, "pmtsSearchOption", btnSearchPaymentsOptions.Text)

        inifile.pr_ini_write(Name, "vetsSearch", sVetsSearch)
        inifile.pr_ini_write(Name, "vetsFieldName", sVetsFieldName)
        inifile.pr_ini_write(Name, "vetsSearchOption", btnSearchVetsOptions.Text)

        inifile.pr_ini_write(Name, "addrSearch", sAddrSearch)
        inifile.pr_ini_write(Name, "addrFieldName", sAddrFieldName)
        inifile.pr_ini_write(Name, "addrSearchOption", btnSearchAddressOptions.Text)

        inifile.pr_ini_write(Name, "insurerSearch", sInsurerSearch)
        inifile.pr_ini_write(Name, "insurerFieldName", sInsurerFieldName)
        inifile.pr_ini_write(Name, "insurerSearchOption", btnSearchInsurersOptions.Text)

        ' The empty third argument is passed the same way for every grid here and in Load, so each
        ' layout is stored and looked up the same way.
        inifile.pr_save_grid(Me, viewAddress, "")
        inifile.pr_save_grid(Me, viewAdhocs, "")
        inifile.pr_save_grid(Me, viewBookings, "")
        inifile.pr_save_grid(Me, viewCustomers, "")
        inifile.pr_save_grid(Me, viewDaily, "")
        inifile.pr_save_grid(Me, viewInvoices, "")
        inifile.pr_save_grid(Me, viewInsurers, "")
        inifile.pr_save_grid(Me, viewPayments, "")
        inifile.pr_save_grid(Me, viewPets, "")
        inifile.pr_save_grid(Me, viewVets, "")
    End Sub

    'reads back what FormClosing wrote, creates the lists and fills the combos, then loads the selected tab
    Private Sub frmXMainFiling_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dr As OleDb.OleDbDataReader
        ' All the working lists are created fresh on every load, before any settings are read or
        ' combos filled.
        arRecords = New ArrayList : arSearch = New ArrayList : arDailyViewRecs = New ArrayList : arDailyClosed = New ArrayList : arEmpty = New ArrayList : addr_labels = New ArrayList
        arBookingsFields = New ArrayList : arCustomersFields = New ArrayList : arPetsFields = New ArrayList : arInvoicesFields = New ArrayList : arAdhocsFields = New ArrayList
        arPmtsFields = New ArrayList : arVetsFields = New ArrayList : arAddrFields = New ArrayList : arInsurerFields = New ArrayList
        mnuDailyOptionsShowCheckedOut.Checked = inifile.fn_ini_read(Name, "chkCheckedOut") = "Y"
        mnuDailyOptionsInOutTimes.Checked = inifile.fn_ini_read(Name, "chkTimes") = "Y"
        mnuDailyOptionsCustomerNameFirst.Checked = inifile.fn_ini_read(Name, "chkCustomerName") = "Y"
        mnuDailyOptionsMergeCells.Checked = inifile.fn_ini_read(Name, "chkMergeCells") = "Y"
        ' Status buttons are tested with <> "" rather than = "Y", so any non-empty stored value
        ' counts as pressed.
        btnBookings.Checked = inifile.fn_ini_read(Name, "btnBookings") <> "" : btnConfirmed.Checked = inifile.fn_ini_read(Name, "btnConfirmed") <> "" : btnCancelled.Checked = inifile.fn_ini_read(Name, "btnCancelled") <> ""
        btnNoShow.Checked = inifile.fn_ini_read(Name, "btnNoShow") <> "" : btnProvisional.Checked = inifile.fn_ini_read(Name, "btnProvisional") <> "" : btnStandBy.Checked = inifile.fn_ini_read(Name, "btnStandBy") <> "" : btnOnline.Checked = inifile.fn_ini_read(Name, "btnOnline") <> ""
        ' none saved pressed (the first opening): every status is shown
        If Not (btnBookings.Checked Or btnConfirmed.Checked Or btnCancelled.Checked Or btnNoShow.Checked Or btnProvisional.Checked Or btnStandBy.Checked Or btnOnline.Checked) Then btnBookings.Checked = True : btnConfirmed.Checked = True : btnCancelled.Checked = True : btnNoShow.Checked = True : btnProvisional.Checked = True : btnStandBy.Checked = True : btnOnline.Checked = True
        sBookingsSearch = inifile.fn_ini_read(Name, "bookingsSearch") : sBookingsFieldName = inifile.fn_ini_read(Name, "bookingsFieldName") : sBookingsSearchOption = inifile.fn_ini_read(Name, "bookingsSearchOption")
        sCustomersSearch = inifile.fn_ini_read(Name, "customersSearch") : sCustomersFieldName = inifile.fn_ini_read(Name, "customersFieldName") : sCustomersSearchOption = inifile.fn_ini_read(Name, "customersSearchOption")
        sPetsSearch = inifile.fn_ini_read(Name, "petsSearch") : sPetsFieldName = inifile.fn_ini_read(Name, "petsFieldName") : sPetsSearchOption = inifile.fn_ini_read(Name, "petsSearchOption")
        sInvoicesSearch = inifile.fn_ini_read(Name, "invoicesSearch") : sInvoicesFieldName = inifile.fn_ini_read(Name, "invoicesFieldName") : sInvoicesSearchOption = inifile.fn_ini_read(Name, "invoicesSearchOption")
        sAdhocsSearch = inifile.fn_ini_read(Name, "adhocsSearch") : sAdhocsFieldName = inifile.fn_ini_read(Name, "adhocsFieldName") : sAdhocsSearchOption = inifile.fn_ini_read(Name, "adhocsSearchOption")
        sPmtsSearch = inifile.fn_ini_read(Name, "pmtsSearch") : sPmtsFieldName = inifile.fn_ini_read(Name, "pmtsFieldName") : sPmtsSearchOption = inifile.fn_ini_read(Name, "pmtsSearchOption")
        sVetsSearch = inifile.fn_ini_read(Name, "vetsSearch") : sVetsFieldName = inifile.fn_ini_read(Name, "vetsFieldName") : sVetsSearchOption = inifile.fn_ini_read(Name, "vetsSearchOption")
        sAddrSearch = inifile.fn_ini_read(Name, "addrSearch") : sAddrFieldName = inifile.fn_ini_read(Name, "addrFieldName") : sAddrSearchOption = inifile.fn_ini_read(Name, "addrSearchOption")
        sInsurerSearch = inifile.fn_ini_read(Name, "insurerSearch") : sInsurerFieldName = inifile.fn_ini_read(Name, "insurerFieldName") : sInsurerSearchOption = inifile.fn_ini_read(Name, "insurerSearchOption")
        ' The same helper fills both the bookings and invoices type combos. Both "show" combos
        ' then start at their first entry.
        pr_Xcombo_bk_type(cmbBookingsType) : pr_Xcombo_bk_type(cmbInvoicesType)
        cmbBookingsShow.SelectedIndex = 0 : cmbInvoicesShow.SelectedIndex = 0
        cmbDailyViewAnimal.Properties.Items.Clear()
        ' The species combo is rebuilt from the table and sorted by description. Each entry is a
        ' comboPair holding spec_no and the description text, which is why FormClosing can cast
        ' SelectedItem back to comboPair.
        dr = fn_select("select spec_no, spec_desc from tblspecies order by spec_desc")
        Do While dr.Read
            cmbDailyViewAnimal.Properties.Items.Add(New comboPair(dr("spec_no"), CStr(dr("spec_desc"))))
        Loop
        ' The reader is closed once the last species row has been added, before the rest of the
        ' load continues.
        dr.Close()
        ' The saved description picks the starting species. This runs after the list is filled so
        ' the saved text can be matched against the entries.
        pr_set_combo_description(cmbDailyViewAnimal, inifile.fn_ini_read(Name, "cmbDailyViewAnimal"), 0)
        ' An empty or missing span falls back to "1 week".
        cmbDailySpan.SelectedItem = IIf(inifile.fn_ini_read(Name, "runViewSpan") = "", "1 week", inifile.fn_ini_read(Name, "runViewSpan"))
        radRunView.EditValue = IIf(inifile.fn_ini_read(Name, "viewAllocs") = "Counts", "Counts", "Allocations")
        ' The menu items mirror the radio choice, so exactly one of Allocations and Counts is
        ' checked.
        mnuDailyViewAllocations.Checked = (radRunView.EditValue = "Allocations") : mnuDailyViewCounts.Checked = Not mnuDailyViewAllocations.Checked
        ' Dates are not restored; the daily view and both payment date pickers always open on
        ' today.
        dtpDailyView.DateTime = Date.Today : dtpPmt1.DateTime = Date.Today : dtpPmt2.DateTime = Date.Today
        ' Column layouts are applied to the grids before pr_refresh_all loads their data.
        inifile.pr_load_grid(Me, viewBookings, "") : inifile.pr_load_grid(Me, viewCustomers, "") : inifile.pr_load_grid(Me, viewPets, "") : inifile.pr_load_grid(Me, viewInvoices, "") : inifile.pr_load_grid(Me, viewAdhocs, "")
        inifile.pr_load_grid(Me, viewPayments, "") : inifile.pr_load_grid(Me, viewVets, "") : inifile.pr_load_grid(Me, viewAddress, "") : inifile.pr_load_grid(Me, viewInsurers, "")
        ' The refresh runs last, after every filter, search value, combo and date above is in
        ' place.
        pr_refresh_all()
    End Sub


End Class
End Namespace
