' Builds a quick price quote for a pet stay. The user picks an animal, a booking type, a service
' and, depending on the service's billing type, a breed, weight or run size, plus arrival and
' leaving dates. Each added service or extra becomes a Record in aRows, which is bound both to the
' grid gcQuote and to the printed XtraQuote report. pr_total recomputes the tax and total after
' every change to aRows. Service lines are priced from tblrate, with the stay split into standard,
' peak and low days by counting flagged dates in tblholiday. The print popup remembers the last
' output action chosen for each menu item in the ini file.
Namespace PA
Public Class frmXQuote
    ''' <summary>
    ''' One quote line. The properties are typed Object so the grid and the report can bind to them
    ''' by name. Each setter casts the value back to the field's type, so assigning an incompatible
    ''' value throws InvalidCastException.
    ''' </summary>
    Private Class Record
        Public Sub New(ByVal spec_desc As String, ByVal detail As String, ByVal units As Integer, ByVal srv_code As String, ByVal cost As Decimal, ByVal vat1 As Double, ByVal vat2 As Double)
            _spec_desc = spec_desc
            _detail = detail
            _units = units
            _srv_code = srv_code
            _cost = cost
            _vat1 = vat1
            _vat2 = vat2
        End Sub
        Private _spec_desc As String
        Private _detail As String
        Private _units As Integer
        Private _srv_code As String
        Private _cost As Decimal
        Private _vat1 As Double
        Private _vat2 As Double
        Public Property spec_desc() As Object
            Get
                Return _spec_desc
            End Get
            Set(ByVal value As Object)
                _spec_desc = CType(value, String)
            End Set
        End Property
        Public Property detail() As Object
            Get
                Return _detail
            End Get
            Set(ByVal value As Object)
                _detail = CType(value, String)
            End Set
        End Property
        Public Property units() As Object
            Get
                Return _units
            End Get
            Set(ByVal value As Object)
                _units = CType(value, Integer)
            End Set
        End Property
        Public Property srv_code() As Object
            Get
                Return _srv_code
            End Get
            Set(ByVal value As Object)
                _srv_code = CType(value, String)
            End Set
        End Property
        Public Property cost() As Object
            Get
                Return _cost
            End Get
            Set(ByVal value As Object)
                _cost = CType(value, Decimal)
            End Set
        End Property
        Public Property vat1() As Object
            Get
                Return _vat1
            End Get
            Set(ByVal value As Object)
                _vat1 = CType(value, Double)
            End Set
        End Property
        Public Property vat2() As Object
            Get
                Return _vat2
            End Get
            Set(ByVal value As Object)
                _vat2 = CType(value, Double)
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Holds the quote lines as Record objects, shared by the grid, the report and pr_total. Every
    ''' change to it is followed by pr_total and a rebind of gcQuote.
    ''' </summary>
    Dim aRows As New ArrayList
    ''' <summary>
    ''' Menu link that was highlighted when PopupPrint opened. PopupPrint_BeforePopup sets it, and
    ''' popupPrint_ItemClick uses it to key the saved choice and to replay the click.
    ''' </summary>
    Dim mnuPressed As DevExpress.XtraBars.BarItemLink
    ''' <summary>
    ''' Output action (a popup item caption) that is passed to pr_report_quote.
    ''' </summary>
    Dim sMenuAction As String
    ''' <summary>
    ''' srv_bill_type of the selected service. It decides what cmbBreed is filled with and which
    ''' tblrate query btnAddService_Click runs.
    ''' </summary>
    Dim sBillType As String
    ''' <summary>
    ''' Description of the last chosen breed or run size, so it can be reselected after cmbBreed is
    ''' refilled for a new animal or service.
    ''' </summary>
    Dim sLastSelection As String
    Dim X As Integer 'need stop width from getting bigger
    ''' <summary>
    ''' Saves the window layout, the grid layout and the Days/Nights choice so frmXQuote_Load can
    ''' restore them next time.
    ''' </summary>
    Private Sub frmXQuote_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Call inifile.pr_save_form(Me)
        Call inifile.pr_save_grid(Me, Me.viewQuote, "")

        inifile.pr_ini_write(Me.Name, "DaysNights", cmbDaysNights.SelectedItem)
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Setup order matters: if no species exist, the method exits before the customer, date, extras
    ''' and tax controls are initialised.
    ''' </summary>
    Private Sub frmXQuote_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sValue As String
        Call inifile.pr_load_form(Me)
        Call inifile.pr_load_grid(Me, Me.viewQuote, "")

        cmbRate.Properties.Items.Clear()
        ' cmbRate offers "Standard" plus the two configured rate names. btnAddService_Click maps
        ' gRate1 to the peak rate and any other non-Standard choice to the low rate.
        cmbRate.Properties.Items.AddRange(New Object() {"Standard", common.gRate1, common.gRate2})

        ' Delays EditValueChanged by one second, so pr_set_days does not run on every keystroke
        ' while a date is typed.
        dtpArriving.Properties.EditValueChangedDelay = 1000
        dtpLeaving.Properties.EditValueChangedDelay = 1000

        Call common.pr_PopulateXCombo(cmbAnimal, "tblspecies", "")
        If cmbAnimal.Properties.Items.Count = 0 Then
            MsgBox("No animals are defined. " & vbNewLine & _
                            "Go back to first screen and click the <System Setup> menu option and add one or more animal records.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' load database into combobox
        Call common.pr_Xcombo_bk_type(cmbType)
        ' Setting the saved value can raise cmbDaysNights_SelectedIndexChanged before the dates
        ' are set. pr_set_days is therefore called again once both dates are Today.
        sValue = inifile.fn_ini_read(Me.Name, "DaysNights")
        If sValue <> "" Then
            cmbDaysNights.SelectedItem = sValue
        Else
            cmbDaysNights.SelectedIndex = 0
        End If
        Call common.pr_PopulateXCombo(cmbCustomer, "tblcustomer", "")
        ' The -99 entry at the end and the blank 0 entry at the top are the sentinels that
        ' cmbCustomer_SelectedIndexChanged tests for.
        Me.cmbCustomer.Properties.Items.Add(New common.comboPair(-99, "<add customer>"))
        Me.cmbCustomer.Properties.Items.Insert(0, New common.comboPair(0, ""))

        txtServiceUnits.Value = 1
        txtExtraUnits.Value = 1
        txtTotal.Text = String.Format("{0:c}", 0)
        txtVat.Text = String.Format("{0:c}", 0)

        ' Both dates start at today, so the stay begins at 1 day or night and the service units at
        ' 1.
        dtpArriving.DateTime = Today
        dtpLeaving.DateTime = Today
        Call pr_set_days()

        Dim sdrExtra As OleDb.OleDbDataReader
        sdrExtra = common.fn_select("select ex_desc from tblextra order by 1")
        Do While sdrExtra.Read
            cmbDesc.Properties.Items.Add(sdrExtra("ex_desc"))
        Loop
        sdrExtra.Close()

        ' When gPrefs(1) is "Y", tax is shown. gPrefs(3) = "net" means prices exclude tax, and
        ' gPrefs(4) and gPrefs(5) are the tax names shown in the label. An empty gPrefs(5) hides
        ' the second tax combo.
        If gPrefs(1) = "Y" Then
            Call common.pr_PopulateXCombo(cmbTax1, "tblvatrate", "")
            Call common.pr_PopulateXCombo(cmbTax2, "tblvatrate", "")

            X = lblVat.Location.X + lblVat.Width
            If gPrefs(3) = "net" Then
                lblVat.Text = "plus " & gPrefs(4)
            Else
                lblVat.Text = "includes " & gPrefs(4)
            End If
            If gPrefs(5) = "" Then
                cmbTax2.Visible = False
                lblVat.Text = lblVat.Text & " of"
            Else
                lblVat.Text = lblVat.Text & " and " & gPrefs(5) & " of"
            End If
            ' Shifts the label left by its new width, so its right edge stays at X whatever length
            ' the tax text has.
            lblVat.Location = New Point(X - lblVat.Width, lblVat.Location.Y)

            txtVat.Visible = True
        Else
            cmbTax1.Visible = False
            cmbTax2.Visible = False
            lblTax.Visible = False
            lblVat.Visible = False
            txtVat.Visible = False
        End If

        Call pr_load_builtin_reports()

        Call pr_load_print_popup(Me.mnuReport)

    End Sub
    ''' <summary>
    ''' Only a tblreport row named "Quick Quote" matters here. Its rep_active value shows or hides
    ''' mnuReport; if several rows have that name, the last one read wins.
    ''' </summary>
    Private Sub pr_load_builtin_reports()
        'this is an exact copy of the common.pr_load_report function - but this screen does not have a report menu bar just a report menu popup
        Dim sdrReports As OleDb.OleDbDataReader
        sdrReports = common.fn_select("select rep_no, rep_name, rep_active, rep_header, rep_email_no, rep_translate from tblreport")
        Do While sdrReports.Read
            Select Case sdrReports("rep_name")
                Case "Quick Quote"
                    Me.mnuReport.Visibility = IIf(sdrReports("rep_active") = "Active", DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            End Select
        Loop
        sdrReports.Close()
    End Sub
    ''' <summary>
    ''' Walks the menu recursively and turns each button item into a drop-down that opens
    ''' PopupPrint, so every report entry first offers preview, print or email. BarListItem entries
    ''' are left unchanged.
    ''' </summary>
    Private Sub pr_load_print_popup(ByVal mnuBar As DevExpress.XtraBars.BarSubItem)
        'this is a copy of the load obreports procedure in frmquote
        For Each mnuMain As DevExpress.XtraBars.BarItemLink In mnuBar.ItemLinks
            If TypeOf mnuMain.Item Is DevExpress.XtraBars.BarSubItem Then
                Call pr_load_print_popup(CType(mnuMain.Item, DevExpress.XtraBars.BarSubItem))
            ElseIf TypeOf mnuMain.Item Is DevExpress.XtraBars.BarButtonItem Then
                Dim obutton As DevExpress.XtraBars.BarButtonItem
                obutton = mnuMain.Item
                obutton.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
                obutton.ActAsDropDown = True
                obutton.DropDownControl = Me.PopupPrint
            Else
                Dim olist As DevExpress.XtraBars.BarListItem
                olist = mnuMain.Item
            End If
        Next
    End Sub
    ''' <summary>
    ''' Refills cmbService with the active services of the chosen booking type. Selecting the first
    ''' one raises cmbService_SelectedIndexChanged, which then fills the breed combo.
    ''' </summary>
    Private Sub cmbType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbType.SelectedIndexChanged
        Dim sdrService As OleDb.OleDbDataReader
        sdrService = common.fn_select("select * from tblservice where srv_inactive <> 'Y' and srv_bk_type='" & common.fn_Quotes(common.fn_dbbktype(cmbType.SelectedItem)) & "' order by srv_code")
        Me.cmbService.Properties.Items.Clear()
        Do While sdrService.Read
            Me.cmbService.Properties.Items.Add(New common.comboPair(sdrService("srv_no"), sdrService("srv_code")))
        Loop
        sdrService.Close()
        If Me.cmbService.Properties.Items.Count > 0 Then
            cmbService.SelectedIndex = 0
        End If
    End Sub
    ''' <summary>
    ''' Counts the stay inclusively. For example, arriving on the 1st and leaving on the 3rd gives
    ''' DateDiff 2 + 1 = 3 days, or 2 nights in "Nights" mode. A same-day stay stays at 1 in both
    ''' modes. The result also resets the service units, which disables the rate override through
    ''' txtServiceUnits_EditValueChanging.
    ''' </summary>
    Private Sub pr_set_days()
        Dim lDays As Long
        lDays = DateDiff(DateInterval.Day, dtpArriving.DateTime, dtpLeaving.DateTime) + 1
        txtDays.Text = lDays
        If cmbDaysNights.SelectedItem = "Nights" And txtDays.Text <> 1 Then
            txtDays.Text = txtDays.Text - 1
        End If
        txtServiceUnits.Text = txtDays.Text
    End Sub
    Private Sub dtpArriving_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpArriving.EditValueChanged
        Call pr_set_days()
    End Sub
    Private Sub dtpLeaving_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpLeaving.EditValueChanged
        Call pr_set_days()
    End Sub
    Private Sub dtpArriving_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpArriving.KeyDown
        If dtpArriving.SelectionLength = dtpArriving.Text.Length Then
            'This fixes the weird bug in the DateEdit where it tries to select a section of the date
            '   when all of the date is already selected
            'Slight optimization for if ALL the text is selected to deselect all of the text
            dtpArriving.SelectionLength = 0
        End If
    End Sub
    ''' <summary>
    ''' Keeps arrival no later than leaving by pushing the leaving date forward.
    ''' </summary>
    Private Sub dtpArriving_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dtpArriving.Validating
        If dtpArriving.DateTime > dtpLeaving.DateTime Then
            dtpLeaving.DateTime = dtpArriving.DateTime
        End If
        Call pr_set_days()
    End Sub
    ''' <summary>
    ''' Same selection workaround as dtpArriving_KeyDown.
    ''' </summary>
    Private Sub dtpLeaving_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpLeaving.KeyDown
        If dtpLeaving.SelectionLength = dtpLeaving.Text.Length Then
            dtpLeaving.SelectionLength = 0
        End If
    End Sub
    ''' <summary>
    ''' Keeps arrival no later than leaving by pulling the arrival date back.
    ''' </summary>
    Private Sub dtpLeaving_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dtpLeaving.Validating
        If dtpArriving.DateTime > dtpLeaving.DateTime Then
            dtpArriving.DateTime = dtpLeaving.DateTime
        End If
        Call pr_set_days()
    End Sub
    ''' <summary>
    ''' Reruns the service handler so the breed list matches the new species. It does nothing until
    ''' a service is selected.
    ''' </summary>
    Private Sub cmbAnimal_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAnimal.SelectedIndexChanged
        If cmbService.SelectedIndex < 0 Then Exit Sub
        Call cmbService_SelectedIndexChanged(sender, e)
    End Sub
    ''' <summary>
    ''' Fills cmbBreed according to the service's bill type: B and C list the species' breeds, A
    ''' hides the combo, W lists weights and R lists run sizes. Any other bill type leaves the combo
    ''' empty but visible.
    ''' </summary>
    Private Sub cmbService_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbService.SelectedIndexChanged
        Dim sdrBreed As OleDb.OleDbDataReader

        cmbBreed.Visible = True
        lblBreed.Visible = True
        Me.cmbBreed.Properties.Items.Clear()
        lblBreed.Text = ""

        ' Looks the service up by its code text (the combo Description), not by srv_no.
        sdrBreed = common.fn_select("select * from tblservice where srv_code='" & common.fn_Quotes(CType(cmbService.SelectedItem, common.comboPair).Description) & "' ")
        If sdrBreed.Read Then
            sBillType = sdrBreed("srv_bill_type")
        Else
            sBillType = ""
        End If
        sdrBreed.Close()

        If sBillType = "B" Or sBillType = "C" Then
            'breed and category billing
            lblBreed.Text = "Breed"

            ' With no species selected, the breed list stays empty.
            If cmbAnimal.SelectedIndex >= 0 Then
                sdrBreed = common.fn_select("select * from tblbreed where breed_spec_no=" & CType(cmbAnimal.SelectedItem, common.comboPair).Value & " order by breed_desc")
                cmbBreed.Properties.Items.Clear()
                Do While sdrBreed.Read
                    Me.cmbBreed.Properties.Items.Add(New common.comboPair(sdrBreed("breed_no"), sdrBreed("breed_desc")))
                Loop
                sdrBreed.Close()
                If cmbBreed.Properties.Items.Count = 0 Then
                    MsgBox("No breeds exist for this animal." & vbNewLine & _
                        "Go back to first screen and click the <System Setup> menu option or select another animal.", MsgBoxStyle.Critical)
                    Exit Sub
                End If
            End If
            ' Reselects the previously chosen breed when it exists in the new list.
            Call common.pr_set_combo_description(Me.cmbBreed, sLastSelection, -9)
        ElseIf sBillType = "A" Then
            'Animals - no breed
            cmbBreed.Visible = False
            lblBreed.Visible = False
        ElseIf sBillType = "W" Then
            'Weights
            lblBreed.Text = "Weight"
            ' Weights are not reselected from sLastSelection, unlike breeds and run sizes.
            Call common.pr_PopulateXCombo(cmbBreed, "tblweight", "")
            If cmbBreed.Properties.Items.Count = 0 Then
                MsgBox("No weight ranges are defined. " & vbNewLine & _
                    "Go back to first screen and click the <System Setup> menu option to add weight ranges and their rates.", MsgBoxStyle.Critical)
                Exit Sub
            End If
        ElseIf sBillType = "R" Then
            'Runs
            lblBreed.Text = "Run Size"
            Call common.pr_PopulateXCombo(cmbBreed, "tblrunsize", "")
            Call common.pr_set_combo_description(Me.cmbBreed, sLastSelection, -9)
        End If

        'realign the label to start just before the combo ie relative positions may change depending on language
        Me.lblBreed.Location = New Point(Me.cmbBreed.Location.X - 5 - lblBreed.Width, lblBreed.Location.Y)
    End Sub
    Private Sub cmbBreed_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBreed.SelectedIndexChanged
        sLastSelection = CType(Me.cmbBreed.SelectedItem, common.comboPair).Description
    End Sub
    ''' <summary>
    ''' Validates the selections, asks for an explicit rate when the units differ from the stay
    ''' length, and refuses closed dates. It then loads the standard, peak and low rates and the
    ''' holiday day counts, prices the line and appends it to aRows.
    ''' </summary>
    Private Sub btnAddService_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddService.Click
        Dim dGrossRate As Double
        Dim dStandard As Double = 0
        Dim dLow As Double = 0
        Dim dPeak As Double = 0
        Dim d1 As Double = 0
        Dim d2 As Double = 0
        Dim sdrAnimal As OleDb.OleDbDataReader
        Dim sdrHoliday As OleDb.OleDbDataReader
        Dim lStd, lPeak, lLow As Integer
        Dim sTmpDesc, sTmpVat As String
        Dim iAnimal, iCat, iBillCat As Integer
        Dim bReadRow As Boolean
        Dim dtArrowDate As Date

        sTmpDesc = ""
        If cmbAnimal.SelectedIndex < 0 Then
            MsgBox("Please select an animal type.", MsgBoxStyle.Exclamation)
            Call cmbAnimal.Focus()
            Exit Sub
        End If

        If cmbService.SelectedIndex < 0 Then
            MsgBox("Please select a service", MsgBoxStyle.Exclamation)
            Call cmbService.Focus()
            Exit Sub
        End If

        If cmbBreed.Visible = True Then
            If cmbBreed.SelectedIndex < 0 Then
                MsgBox("Please select a " & Me.lblBreed.Text, MsgBoxStyle.Exclamation)
                Call cmbBreed.Focus()
                Exit Sub
            Else
                sTmpDesc = CType(cmbBreed.SelectedItem, common.comboPair).Description
                iCat = CType(cmbBreed.SelectedItem, common.comboPair).Value ' could be a Breed No or Category No or only Animal, depending on bill type
            End If
        End If

        ' A zero unit count is treated as one unit.
        If txtServiceUnits.Value = 0 Then txtServiceUnits.Value = 1

        ' When the units differ from the stay length, the first click only enables cmbRate and
        ' exits. A second click with a rate chosen goes on to price the line.
        If txtServiceUnits.Value <> txtDays.Text Then
            If cmbRate.Enabled = False Or cmbRate.SelectedIndex = -1 Then
                MsgBox("The service units (" & txtServiceUnits.Value & ") do not match the calculated " & txtDays.Text & " " & cmbDaysNights.SelectedItem & "." & _
                       vbNewLine & "Please select which rates you would like to apply.")
                cmbRate.Enabled = True
                cmbRate.Text = "Select rate..."
                cmbRate.Focus()
                Exit Sub
            End If
        End If

        ' Stops without adding a line when fn_is_closed reports the date range as closed.
        If common.fn_is_closed(Me.dtpArriving.DateTime, Me.dtpLeaving.DateTime, "") = True Then Exit Sub

        'check for ARROWanimal fees dates
        sTmpVat = ""
        ' Only the first dated tblrate row is read. Arrivals before that date use the undated
        ' rates, and arrivals on or after it use the dated ones. With no dated rows, no date
        ' filter is added.
        sdrAnimal = common.fn_select("select r_date from tblrate where r_date is not null")
        bReadRow = sdrAnimal.Read
        If bReadRow Then
            dtArrowDate = sdrAnimal(0)
        End If
        sdrAnimal.Close()
        If bReadRow Then 'found at least one date
            If Me.dtpArriving.DateTime < dtArrowDate Then
                sTmpVat = " and r_date is null "
            Else
                sTmpVat = " and r_date is not null "
            End If
        End If

        ' iAnimal holds the selected service's srv_no from cmbService, not a species key.
        iAnimal = CType(cmbService.SelectedItem, common.comboPair).Value
        ' r_key depends on the bill type: the species value for A, the breed's billing category
        ' for C, and otherwise iCat (the breed, weight or run size value).
        If sBillType = "A" Then
            'animals
            sdrAnimal = common.fn_select("select r_srv_rate as srv_rate, srv_vat_percentage, srv_vat2_percentage, r_peak from tblrate, tblservice where " & _
                                         "r_billtype='" & sBillType & "' and r_key=" & CType(cmbAnimal.SelectedItem, common.comboPair).Value & " and srv_no=" & iAnimal & " " & sTmpVat & "and r_srv_no=" & iAnimal)
        ElseIf sBillType = "C" Then
            'category billing - get the associated billing category
            sdrAnimal = common.fn_select("select breed_billcat_no from tblbreed where breed_no=" & iCat)
            ' Maps the chosen breed to its billing category before the rate lookup.
            sdrAnimal.Read()
            iBillCat = sdrAnimal("breed_billcat_no")
            sdrAnimal.Close()
            sdrAnimal = common.fn_select("select r_srv_rate as srv_rate, srv_vat_percentage, srv_vat2_percentage, r_peak from tblrate, tblservice where " & _
                                         "r_billtype='" & sBillType & "' and r_key=" & iBillCat & " and srv_no=" & iAnimal & " " & sTmpVat & "and r_srv_no=" & iAnimal)
        Else
            sdrAnimal = common.fn_select("select r_srv_rate as srv_rate, srv_vat_percentage, srv_vat2_percentage, r_peak from tblrate, tblservice where " & _
                                          "r_billtype='" & sBillType & "' and r_key=" & iCat & " and srv_no=" & iAnimal & " " & sTmpVat & "and r_srv_no=" & iAnimal)
        End If

        ' r_peak "L" gives the low rate, "P" the peak rate and empty the standard rate. A kind
        ' with no row stays 0. The tax percentages are overwritten on each row, so the last row
        ' read supplies them.
        Do While sdrAnimal.Read
            d1 = sdrAnimal("srv_vat_percentage")
            d2 = sdrAnimal("srv_vat2_percentage")
            If sdrAnimal("r_peak") = "L" Then
                dLow = sdrAnimal("srv_rate")
            End If
            If sdrAnimal("r_peak") = "P" Then
                dPeak = sdrAnimal("srv_rate")
            End If
            If sdrAnimal("r_peak") = "" Then
                dStandard = sdrAnimal("srv_rate")
            End If
        Loop
        sdrAnimal.Close()

        ' Counts the peak and low holiday dates from arrival to arrival + (days - 1). For example,
        ' 3 days from the 10th covers the 10th to the 12th, while 2 nights covers the 10th and
        ' 11th.
        sdrHoliday = common.fn_select("select count(h_state) as cnt, h_state from tblholiday where h_state in ('P','L') and h_date between  " & _
                                       common.fn_SQLdate(Me.dtpArriving.DateTime) & "  and  " & common.fn_SQLdate(DateAdd(DateInterval.Day, txtDays.Text - 1, Me.dtpArriving.DateTime)) & _
                                       "  group by h_state")
        lLow = 0 : lPeak = 0
        Do While sdrHoliday.Read
            If sdrHoliday("h_state") = "L" Then
                lLow = sdrHoliday("cnt")
            End If
            If sdrHoliday("h_state") = "P" Then
                lPeak = sdrHoliday("cnt")
            End If
        Loop
        ' The remaining days are charged at the standard rate.
        lStd = txtDays.Text - lLow - lPeak
        sdrHoliday.Close()

        ' With units equal to days, the rates are blended. For example, 5 days with 1 peak and 1
        ' low day at standard 10, peak 15 and low 8 gives 3×10 + 15 + 8 = 53. Otherwise all units
        ' are charged at the single rate chosen in cmbRate.
        If txtDays.Text = txtServiceUnits.Value Then
            'apply standard default rates
            dGrossRate = string.Format("{0:c}", CDbl(lLow * dLow + lPeak * dPeak + lStd * dStandard))
        ElseIf cmbRate.SelectedItem = "Standard" Then
            dGrossRate = string.Format("{0:c}", CDbl(txtServiceUnits.Value * dStandard))
        ElseIf cmbRate.SelectedItem = gRate1 Then
            dGrossRate = string.Format("{0:c}", CDbl(txtServiceUnits.Value * dPeak))
        Else
            dGrossRate = string.Format("{0:c}", CDbl(txtServiceUnits.Value * dLow))
        End If
        ' The species goes in spec_desc, the breed, weight or run size text in detail, and the
        ' service code in srv_code.
        aRows.Add(New Record(CType(cmbAnimal.SelectedItem, common.comboPair).Description, sTmpDesc, CType(txtServiceUnits.Value, Integer), _
            CType(cmbService.SelectedItem, common.comboPair).Description, dGrossRate, d1, d2))

        Call pr_total()
        ' Clearing DataSource before reassigning the same ArrayList forces the grid to rebind,
        ' because ArrayList raises no change notifications.
        Me.gcQuote.DataSource = Nothing
        Me.gcQuote.DataSource = aRows

    End Sub
    ''' <summary>
    ''' Adds a free-priced extra line. Tax rates are read only from the tax combos that are visible,
    ''' otherwise they stay 0.
    ''' </summary>
    Private Sub btnAddExtra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddExtra.Click
        Dim dGrossRate As Double
        Dim dTax1 As Double = 0
        Dim dTax2 As Double = 0
        If Me.cmbDesc.Text = "" Then
            MsgBox("Please enter or select a description.", MsgBoxStyle.Exclamation)
            cmbDesc.Focus()
            Exit Sub
        ElseIf Not IsNumeric(Me.txtUnitPrice.Text) OrElse CDec(Me.txtUnitPrice.Text) = 0 Then
            MsgBox("Please enter a valid unit price.", MsgBoxStyle.Exclamation)
            txtUnitPrice.Focus()
            Exit Sub
        End If
        If Me.cmbTax1.Visible And Me.cmbTax1.Text = "" Then
            MsgBox("Please select a sales tax percentage.", MsgBoxStyle.Exclamation)
            cmbTax1.Focus()
            Exit Sub
        End If
        If Me.cmbTax2.Visible And Me.cmbTax2.Text = "" Then
            MsgBox("Please select a sales tax percentage.", MsgBoxStyle.Exclamation)
            cmbTax2.Focus()
            Exit Sub
        End If
        If Me.txtExtraUnits.Value = 0 Then Me.txtExtraUnits.Value = 1
        If Me.cmbTax1.Visible Then dTax1 = CDbl(Me.cmbTax1.Text)
        If Me.cmbTax2.Visible Then dTax2 = CDbl(Me.cmbTax2.Text)
        ' Cost is units × unit price, for example 3 × 2.50 = 7.50.
        dGrossRate = string.Format("{0:c}", CDbl(Me.txtExtraUnits.Value * txtUnitPrice.Text))
        'add to list to display in grid and calculate totals
        aRows.Add(New Record("", "", CType(Me.txtExtraUnits.Value, Integer), Me.cmbDesc.Text, dGrossRate, dTax1, dTax2))
        Call pr_total()
        Me.gcQuote.DataSource = Nothing
        Me.gcQuote.DataSource = aRows
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Maps the focused grid row to its index in aRows, which keeps removal correct when the grid
    ''' is sorted or filtered.
    ''' </summary>
    Private Sub mnuRemove_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuRemove.ItemClick
        If Me.viewQuote.RowCount = 0 Then Exit Sub 'remove temptouch error and no list available at start
        If Me.viewQuote.FocusedRowHandle < 0 Then Exit Sub
        aRows.RemoveAt(Me.viewQuote.GetDataSourceRowIndex(Me.viewQuote.FocusedRowHandle))
        Call pr_total()
        Me.gcQuote.DataSource = Nothing
        Me.gcQuote.DataSource = aRows
    End Sub
    ''' <summary>
    ''' Unlike the other edits, the grid is left unbound here rather than rebound to the now empty
    ''' list.
    ''' </summary>
    Private Sub mnuClearAll_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuClearAll.ItemClick
        aRows.Clear()
        Call pr_total()
        Me.gcQuote.DataSource = Nothing
    End Sub
    ''' <summary>
    ''' For each line, common.pr_calculate_vat returns that line's two tax amounts through dTax1 and
    ''' dTax2, and these are summed with the costs. In net mode the tax is added to the total.
    ''' Otherwise the costs already include it.
    ''' </summary>
    Private Sub pr_total()
        Dim i As Integer
        Dim dTax1 As Double
        Dim dTax2 As Double
        Dim dTax As Double = 0
        Dim dGross As Double = 0
        'recalculate totals after every change to list
        For i = 0 To aRows.Count - 1
            ' aRows holds Object, so these property reads are late-bound.
            Call common.pr_calculate_vat(aRows(i).vat1, aRows(i).vat2, aRows(i).cost, dTax1, dTax2)
            dTax = dTax + dTax1 + dTax2
            dGross = dGross + aRows(i).cost
        Next
        ' Only the displayed tax is rounded by fn_roundVAT. The total uses the unrounded tax sum.
        txtVat.Text = string.Format("{0:c}", common.fn_roundVAT(dTax))
        If gPrefs(1) = "Y" Then
            If gPrefs(3) = "net" Then
                txtTotal.Text = string.Format("{0:c}", dGross + dTax)
            Else
                txtTotal.Text = string.Format("{0:c}", dGross)
            End If
        Else
            txtTotal.Text = string.Format("{0:c}", dGross)
        End If
    End Sub
    ''' <summary>
    ''' Prefills the unit price and tax rates from tblextra for a listed extra. Text typed freely
    ''' does not fire this handler.
    ''' </summary>
    Private Sub cmbDesc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDesc.SelectedIndexChanged
        Dim sdrRead As OleDb.OleDbDataReader
        sdrRead = common.fn_select("select * from tblextra where ex_desc = '" & common.fn_Quotes(Me.cmbDesc.SelectedItem) & "'")
        If sdrRead.Read Then
            Me.txtUnitPrice.EditValue = sdrRead("ex_net_amt")
            If gPrefs(1) = "Y" Then
                Me.cmbTax1.Text = sdrRead("ex_vat_percentage")
                Me.cmbTax2.Text = sdrRead("ex_vat2_percentage")
            End If
        End If
        sdrRead.Close()
    End Sub
    ''' <summary>
    ''' Index 0 is the blank entry and is ignored. The -99 entry opens the add-customer dialog
    ''' instead of selecting anything.
    ''' </summary>
    Private Sub cmbCustomer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCustomer.SelectedIndexChanged
        If Me.cmbCustomer.SelectedIndex <= 0 Then Exit Sub

        If CType(cmbCustomer.SelectedItem, common.comboPair).Value = -99 Then
            'add new customer
            If frmXCustomer.ShowDialog("Add") = Windows.Forms.DialogResult.OK Then
                'refresh list
                Call common.pr_PopulateXCombo(cmbCustomer, "tblcustomer", "")
                Me.cmbCustomer.Properties.Items.Add(New common.comboPair(-99, "<add customer>"))
                Me.cmbCustomer.Properties.Items.Insert(0, New common.comboPair(0, ""))
                Call common.pr_set_combo_value(Me.cmbCustomer, gParamKey, -9)
            Else
                ' Reverting to the blank entry re-raises this handler, which exits at the index
                ' check.
                cmbCustomer.SelectedIndex = 0
            End If
            Exit Sub
        End If
    End Sub
    Private Sub cmbDaysNights_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDaysNights.SelectedIndexChanged
        Call pr_set_days()
    End Sub

    ''' <summary>
    ''' Builds the quote report from aRows and the form's current totals, dates and customer. It
    ''' then passes the report to reports.pr_show_report with the chosen action. It exits first if
    ''' the user lacks quote-report access.
    ''' </summary>
    Private Sub pr_report_quote(ByVal sAction As String)
        Dim rpt As XtraQuote
        Dim sName, sAddress As String
        Dim sdrAnimal As OleDb.OleDbDataReader
        Dim iCust As Integer

        If common.fn_access_allowed(common.access_index.C_ACCESS_RPT_QUOTE, True) = False Then Exit Sub

        Call reports.pr_check_report_options("Quick Quote")

        rpt = New XtraQuote

        If reports.gPrinter <> "" Then
            rpt.PrinterName = reports.gPrinter
        End If
        rpt.Margins = reports.fn_report_margins(rpt)
        Call reports.pr_report_logo(rpt.logo, CType(rpt.lblTitle.WidthF, Integer))
        rpt.RequestParameters = False
        rpt.DataSource = Nothing
        rpt.DataSource = aRows
        rpt.DataMember = rpt.DataMember

        rpt.lblTradingName.Text = common.fn_GetSystemValue("TRADING_NAME")
        rpt.lblTotal.Text = txtTotal.Text
        If gPrefs(1) = "Y" Then
            rpt.lblVatText.Text = lblVat.Text
            rpt.lblVat.Text = txtVat.Text
        Else
            rpt.lblVatText.Visible = False
            rpt.lblVat.Visible = False
        End If

        sName = "" : sAddress = ""

        iCust = 0
        ' The blank entry gives 0 and the -99 entry is negative, so only a real customer is looked
        ' up.
        If cmbCustomer.SelectedIndex >= 0 Then iCust = CType(cmbCustomer.SelectedItem, common.comboPair).Value
        If iCust > 0 Then
            sdrAnimal = common.fn_select("select * from tblcustomer where cust_no=" & iCust)
            sdrAnimal.Read()
            sAddress = fn_address_report(sdrAnimal)
            ' The name is built from title, forename and surname, skipping an empty title or
            ' forename.
            sName = sdrAnimal("cust_title")
            If sName <> "" Then sName = sName & " "
            If sdrAnimal("cust_forename") <> "" Then sName = sName & sdrAnimal("cust_forename")
            sName = sName & sdrAnimal("cust_surname")
            sdrAnimal.Close()
        End If
        rpt.lblAddress.Text = sAddress
        rpt.cellName.Text = sName
        rpt.cellDate.Text = String.Format("{0:d}", Today)
        rpt.cellDates.Text = String.Format("{0:d} - {1:d}", Me.dtpArriving.DateTime, Me.dtpLeaving.DateTime)
        rpt.cellDays.Text = txtDays.Text
        ' The binding member names must match Record's property names, or the labels stay empty.
        rpt.lblSpecDesc.DataBindings.Add("Text", aRows, "spec_desc")
        rpt.lblDetail.DataBindings.Add("Text", aRows, "detail")
        rpt.lblUnits.DataBindings.Add("Text", aRows, "units")
        rpt.lblSrvCode.DataBindings.Add("Text", aRows, "srv_code")
        rpt.lblCost.DataBindings.Add("Text", aRows, "cost", "{0:c}")

        Call reports.pr_set_email_recipient(0, iCust, 0)

        If reports.gTranslate Then
            Call reports.pr_translate_report(rpt)
        End If

        rpt.lblTimestamp.Visible = reports.gTimestamp
        rpt.CreateDocument()

        Call reports.pr_show_report("PetAdmin", rpt, "Quote", sAction)
    End Sub
    ''' <summary>
    ''' Runs the report with the action last chosen in PopupPrint.
    ''' </summary>
    Private Sub mnuPrintQuote_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPreviewQuote.ItemClick
        e.Item.Manager.CloseMenus()
        Call pr_report_quote(Me.sMenuAction)
    End Sub
    ''' <summary>
    ''' Checks only the clicked action and saves it under the pressed menu's caption. It then
    ''' replays the click on mnuPressed, so the report runs straight away with the new action.
    ''' </summary>
    Private Sub popupPrint_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles popPreview.ItemClick, popPrint.ItemClick, popEmail.ItemClick, popPrint2.ItemClick
        'once selected - get the latest choice for an item
        popPreview.Checked = (e.Item.Caption = popPreview.Caption)
        popEmail.Checked = (e.Item.Caption = popEmail.Caption)
        popPrint.Checked = (e.Item.Caption = popPrint.Caption)
        popPrint2.Checked = (e.Item.Caption = popPrint2.Caption)
        sMenuAction = e.Item.Caption
        Call inifile.pr_ini_write(Me.Name, mnuPressed.Caption & "_report_popup", e.Item.Caption)
        Dim info As DevExpress.XtraBars.ViewInfo.BarSelectionInfo = CType(Me.BarManager1.InternalGetService(GetType(DevExpress.XtraBars.ViewInfo.BarSelectionInfo)), DevExpress.XtraBars.ViewInfo.BarSelectionInfo)
        info.ClickLink(mnuPressed)
    End Sub
    Private Sub PopupPrint_BeforePopup(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles PopupPrint.BeforePopup
        'setup the check mark as the users previous selection
        mnuPressed = Me.BarManager1.HighlightedLink
        ' Restores the saved action for this menu item, defaulting to preview when none has been
        ' stored.
        sMenuAction = inifile.fn_ini_read(Me.Name, mnuPressed.Caption & "_report_popup")
        If sMenuAction = "" Then sMenuAction = popPreview.Caption
        popPreview.Checked = (sMenuAction = popPreview.Caption)
        popPrint.Checked = (sMenuAction = popPrint.Caption)
        popPrint2.Checked = (sMenuAction = popPrint2.Caption)
        popEmail.Checked = (sMenuAction = popEmail.Caption)
    End Sub
    ''' <summary>
    ''' A unit count that differs from the stay length enables the rate override. Matching counts
    ''' disable it and clear the choice, which btnAddService_Click then checks.
    ''' </summary>
    Private Sub txtServiceUnits_EditValueChanging(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles txtServiceUnits.EditValueChanging
        If e.NewValue <> Me.txtDays.Text Then
            'enable rates
            Me.cmbRate.Enabled = True
        Else
            'disable rates
            Me.cmbRate.Enabled = False
            cmbRate.SelectedIndex = -1
            cmbRate.Text = "Select rate..."
        End If
    End Sub
    Private Sub gcQuote_MouseDown(sender As Object, e As MouseEventArgs) Handles gcQuote.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' A right-click shows the "barMenu" context menu at the grid hit point.
            Call common.DoShowMenu(Me.viewQuote.CalcHitInfo(New Point(e.X, e.Y)), Me.viewQuote, Me.BarManager1, "barMenu")
        End If
    End Sub
End Class
End Namespace
