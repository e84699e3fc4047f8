' Sets up the invoice form when it opens. It resets the money fields, applies tax and
' invoice-number preferences, then branches on pAction to load an adhoc invoice, an existing
' invoice or a booking into arInv, which is bound to the grid before pr_totals runs. It then
' builds the report menu: tblreport turns built-in entries on or off, and MS Word, RTF, custom and
' email-template entries are added to mnuReport under tags. Clicks on those tagged entries go
' through menu_ItemClick. pr_load_print_popup runs after all tagged items exist so that each new
' button also gets the print drop-down, and bLoaded is set only at the very end.
Imports PA.Common
Imports DevExpress.XtraRichEdit

Namespace PA
Partial Public Class frmXInvoice
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Form Load "

    Private Sub frmInvoice_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Call pr_load_form(Me)
        Call pr_load_grid(Me, Me.viewInvoice, "")

        ' Fields are zeroed before any data loads so that pr_totals always starts from numbers; in
        ' the Add path txtDiscPercent is then replaced with the customer's discount.
        txtDiscAmount.EditValue = 0.0
        txtDiscPercent.EditValue = 0.0
        txtDiscountTotal.EditValue = 0
        txtSubTotal.EditValue = 0
        txtVAT.EditValue = 0
        txtTotal.EditValue = 0
        txtPaid.EditValue = 0
        txtTotalDue.EditValue = 0

        RadioGroup1.EditValue = "Percent"

        Call pr_set_icons_16(Me.ImageCollection1)

        Call pr_load_payment_types()

        arDeletedExtras.Clear()

        'check showing vat SSF-779
        If gPrefs(1) = "Y" Then
            'show vat
            Dim iVatLoc As Integer = lblVAT.Location.X + lblVAT.Width
            ' Tax display depends on gPrefs(1) being "Y"; gPrefs(4) and gPrefs(5) supply the first
            ' and second tax names shown on the label.
            ssNet.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            ssTax1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            lblVAT.Text = gPrefs(4)
            If gPrefs(5) <> "" Then
                'vat2 used
                ssTax2.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                ' When a second tax name exists, the label reads "<first> + <second>" and the
                ' second tax status item is shown.
                lblVAT.Text = lblVAT.Text & " + " & gPrefs(5)
            Else
                ssTax2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If
            ' Keeps the label's right edge fixed after its text changes: with X 100 and width 40
            ' the edge is 140, so if the width becomes 70, X becomes 70.
            lblVAT.Location = New Point(iVatLoc - lblVAT.Width, lblVAT.Location.Y)
        Else
            'hide vat
            ssNet.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            ssTax1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            ssTax2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            ' With tax off, the label is greyed and the field disabled rather than hidden, so the
            ' layout stays the same.
            lblVAT.ForeColor = Color.Gray
            txtVAT.Enabled = False
        End If


        ' When gPrefs(109) is "A", the invoice number can neither be typed nor fetched with the
        ' next-number button.
        If gPrefs(109) = "A" Then
            btnNextInvNo.Enabled = False
            txtInvNo.Properties.ReadOnly = True
        Else
            btnNextInvNo.Enabled = True
            txtInvNo.Properties.ReadOnly = False
        End If


        ' Three modes are handled: "Adhoc" (no booking lines, so the pet, species, peak and
        ' discount columns are hidden), "Invoice", and every other action, which works from the
        ' booking held in gBk.
        If pAction = "Adhoc" Then
            btnBack.Visible = False
            Me.CancelButton = btnCancel
            btnNext.Text = "Save"
            Call pr_set_status("A")

            cmbBkStatusNew.Visible = False
            lblBkNo.Visible = False
            txtBkNo.Visible = False

            viewInvoice.Columns("pet_name").Visible = False
            viewInvoice.Columns("spec_desc").Visible = False
            viewInvoice.Columns("ii_peak").Visible = False
            viewInvoice.Columns("ii_discount").Visible = False

            ' A positive iBkNo means saved adhoc lines exist in tblinvextra; otherwise only the
            ' customer name is loaded and the date defaults to today.
            If iBkNo > 0 Then
                Call pr_load_adhoc()
                Call pr_load_totals()
            Else
                Call pr_load_customer()
                grpMain.Text = "Adhoc"
                dtpInvDate.DateTime = Today.Date
            End If

            Me.gcInvoice.DataSource = arInv

        ElseIf pAction = "Invoice" Then
            btnBack.Visible = False
            Me.CancelButton = btnCancel
            btnNext.Text = "Save"
            txtBkNo.Text = iBkNo

            Call pr_load_invoice()
            Call pr_load_totals()
            Me.gcInvoice.DataSource = arInv

        Else
            ' The net effect is that Back is visible unless the Pickup branch just below hides it
            ' again.
            btnBack.Visible = False
            btnBack.Visible = True

            If pAction = "Pickup" Then
                btnBack.Visible = False
                Me.CancelButton = btnCancel
                btnNext.Text = "Save"
            End If
            ' iBkNo and iCustNo come from gBk in this branch; the balance lookup and every report
            ' click later use these values.
            iBkNo = gBk.iBkNo
            iCustNo = gBk.iCustNo
            Call pr_set_status(gBk.sStatus)
            grpMain.Text = gBk.sBookingType

            If gBk.sStatus = "P" Then
                Me.Text = "Invoice/Quote" & " (" & gBk.sCustTitle & " " & gBk.sCustSurname & ")"
            Else
                Me.Text = "Invoice" & " (" & gBk.sCustTitle & " " & gBk.sCustSurname & ")"
            End If

            Call pr_version(Me)

            ' For a new booking there is no saved invoice number yet. The date follows
            ' gPrefs(128): "S" or "SA" gives the start date, "C" gives today, and any other value
            ' gives the end date.
            If pAction = "Add" Then
                txtBkNo.Text = C_NEW_BOOKING
                txtDiscPercent.EditValue = gBk.dCustDiscount
                txtInvNo.Text = ""

                Call pr_load_booking()

                If gPrefs(128) = "S" Or gPrefs(128) = "SA" Then
                    dtpInvDate.DateTime = gBk.dStartDate
                ElseIf gPrefs(128) = "C" Then
                    dtpInvDate.DateTime = Today
                Else
                    dtpInvDate.DateTime = gBk.dEndDate
                End If

                If gBk.sBookingType = "Events" Then
                    ' Event bookings get one extra "E" line priced at rate × places, for example
                    ' 12.50 × 4 = 50.00; the location is appended in brackets only when it is not
                    ' empty.
                    arInv.Add(New InvRecord(0, "", "", gBk.sEventName & IIf(gBk.sEventLocation <> "", " (" & gBk.sEventLocation & ")", ""), 0, "", gBk.dEventRate, gBk.iEventPlaces, gBk.dEventRate * gBk.iEventPlaces, 0, "E", gBk.dEventVatPercentage, 0, 0, 0))
                End If

            Else
                txtBkNo.Text = iBkNo

                Call pr_load_booking()
                Call pr_load_totals()

                ' For an existing booking, only "SA" and "EA" override the date; other values
                ' leave dtpInvDate as it is at this point.
                If gPrefs(128) = "SA" Then
                    dtpInvDate.DateTime = gBk.dStartDate
                ElseIf gPrefs(128) = "EA" Then
                    dtpInvDate.DateTime = gBk.dEndDate
                End If

            End If
            Me.gcInvoice.DataSource = arInv
        End If

        ' Runs once, after every branch has filled arInv and the discount fields.
        Call pr_totals()

        If gPrefs(179) <> "Y" Then
            ssBalance.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Else

            ' A positive balance is shown in bold red and a negative one in bold green; zero keeps
            ' the default look. The {0:c} format uses the current culture's currency.
            Dim dBalance As Double = fn_get_custbal(iCustNo, iBkNo)

            ssBalance.Caption = "Customer balance: " & String.Format("{0:c}", dBalance)
            If dBalance > 0 Then
                ssBalance.Appearance.Font = New Font(ssBalance.Appearance.Font, FontStyle.Bold)
                ssBalance.Appearance.ForeColor = Color.Red
            ElseIf dBalance < 0 Then
                ssBalance.Appearance.Font = New Font(ssBalance.Appearance.Font, FontStyle.Bold)
                ssBalance.Appearance.ForeColor = Color.Green
            End If
        End If

        ' Order matters: dynamic entries must exist before pr_load_print_popup walks mnuReport.
        ' The RTF and template loaders also read cmbBkStatusNew, so they depend on its value at
        ' this point.
        Call pr_load_builtin_reports()
        Call pr_load_MSWord_reports()
        Call pr_load_RTF_reports()
        Call pr_load_custom_reports()
        Call pr_load_email_templates()
        Call pr_load_print_popup(Me.mnuReport)
        ' Records the invoice number as loaded, giving later code a baseline to compare against.
        sOrigInvNo = txtInvNo.Text

        ' For status "P" or "S", every payment entry point is disabled. The quick paid-in-full
        ' item is touched only if it is still visible after pr_load_payment_types.
        If cmbBkStatusNew.EditValue = "P" Or cmbBkStatusNew.EditValue = "S" Then
            mnuPayments.Enabled = False
            mnuPaidInFull.Enabled = False
            If mnuPaidInFullQuick.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then mnuPaidInFullQuick.Enabled = False
            'disable recording payment
            mnuPreviewInvoice.Caption = "Invoice/Quote"
            txtPaid.Enabled = False
        End If

        bLoaded = True

    End Sub

    ''' <summary>
    ''' Builds the paid-in-full choices from surcharge rows (formatted as "type: desc 2.5%" or
    ''' "type: desc &lt;currency amount&gt;") plus the plain payment-type descriptions, then sorts
    ''' them alphabetically. The {2:0.###} format shows up to three decimals.
    ''' </summary>
    Private Sub pr_load_payment_types()
        Dim arPaidInFull As New ArrayList, sPayAdd As String = ""

        Dim iAddCount As Integer = 0
        'get surcharges
        Dim rdr = fn_select("select * from tblsurcharge")
        While rdr.Read()
            If rdr("sur_type") = "P" Then sPayAdd = String.Format("{0}: {1} {2:0.###}%", rdr("sur_pay_type"), rdr("sur_desc"), rdr("sur_percentage"))
            If rdr("sur_type") = "A" Then sPayAdd = String.Format("{0}: {1} {2:c}", rdr("sur_pay_type"), rdr("sur_desc"), rdr("sur_amount"))

            arPaidInFull.Add(sPayAdd)
            ' iAddCount counts surcharges whose pay type matches the default in gPrefs(119); the
            ' caption is rewritten on each match, so the last match wins.
            If rdr("sur_pay_type") = gPrefs(119) Then
                mnuPaidInFullQuick.Caption = "Paid in Full: " & sPayAdd
                iAddCount += 1
            End If

        End While
        rdr.Close()

        rdr = fn_select("select pt_desc from tblpaymenttype")
        While rdr.Read()
            arPaidInFull.Add(rdr(0))
        End While
        rdr.Close()

        arPaidInFull.Sort()

        For Each sPayment As String In arPaidInFull
            mnuPaymentsPaidInFull.Strings.Add(sPayment)
        Next

        'if no prefs set for default pay, or if there is more than 1 surcharge with same pay type, user will get a list to choose from.
        If gPrefs(119) = "" Or iAddCount > 1 Then
            ' Hidden when no default is set or more than one surcharge matches. With exactly one
            ' match the caption from the loop stays; with none, the caption falls back to the
            ' preference text alone.
            mnuPaidInFullQuick.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ElseIf iAddCount = 0 Then
            'pref set but no surcharge match.
            mnuPaidInFullQuick.Caption = "Paid in Full: " & gPrefs(119)

        End If

    End Sub

    ''' <summary>
    ''' Recurses into nested sub-menus. Every button whose tag is not "Template" becomes a drop-down
    ''' that opens PopupPrint, while template buttons stay plain click items.
    ''' </summary>
    Private Sub pr_load_print_popup(ByVal mnuBar As DevExpress.XtraBars.BarSubItem)

        For Each lnkBar As DevExpress.XtraBars.BarItemLink In mnuBar.ItemLinks
            If TypeOf lnkBar.Item Is DevExpress.XtraBars.BarSubItem Then
                pr_load_print_popup(DirectCast(lnkBar.Item, DevExpress.XtraBars.BarSubItem))
            ElseIf TypeOf lnkBar.Item Is DevExpress.XtraBars.BarButtonItem Then
                Dim mnuPrint As DevExpress.XtraBars.BarButtonItem = DirectCast(lnkBar.Item, DevExpress.XtraBars.BarButtonItem)
                If mnuPrint.Tag <> "Template" Then
                    mnuPrint.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
                    mnuPrint.ActAsDropDown = True
                    mnuPrint.DropDownControl = PopupPrint
                End If
            Else
                Dim mnuList As DevExpress.XtraBars.BarListItem = DirectCast(lnkBar.Item, DevExpress.XtraBars.BarListItem)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Hides items rather than removing them, so pr_add_menu_item can reuse them and reloading does
    ''' not pile up duplicates.
    ''' </summary>
    Private Sub pr_clear_menu_items(ByVal sTag As String, ByVal mnuBar As DevExpress.XtraBars.BarSubItem)
        For Each lnkBar As DevExpress.XtraBars.BarItemLink In mnuBar.ItemLinks
            If lnkBar.Item.Tag = sTag Then
                lnkBar.Item.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If
        Next
    End Sub

    ''' <summary>
    ''' Reuses the first hidden item with the same tag, otherwise creates one. The click handler is
    ''' attached only at creation, so reused items are never wired twice; for example, with three
    ''' hidden "RTF" items and two names, two are reused and one stays hidden.
    ''' </summary>
    Private Sub pr_add_menu_item(ByVal sCaption As String, ByVal sTag As String, ByVal mnuBar As DevExpress.XtraBars.BarSubItem)
        'check if menu item exists first, if not create it new menu item
        For Each lnkMenu As DevExpress.XtraBars.BarItemLink In mnuBar.ItemLinks
            If lnkMenu.Item.Tag = sTag And lnkMenu.Item.Visibility = DevExpress.XtraBars.BarItemVisibility.Never Then
                lnkMenu.Item.Caption = sCaption
                lnkMenu.Item.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                Exit Sub
            End If
        Next

        Dim mnuNew As New DevExpress.XtraBars.BarButtonItem
        mnuNew.Caption = sCaption
        mnuNew.Tag = sTag
        mnuBar.AddItem(mnuNew)
        AddHandler mnuNew.ItemClick, AddressOf menu_ItemClick
    End Sub

    ''' <summary>
    ''' Maps fixed report names to fixed menu items; rows with other names are ignored, and an item
    ''' is shown only when rep_active is exactly "Active".
    ''' </summary>
    Private Sub pr_load_builtin_reports()
        Dim rdr_shown As OleDb.OleDbDataReader = fn_select("select rep_no, rep_name, rep_active, rep_header, rep_email_no, rep_translate from tblreport")
        While rdr_shown.Read
            Select Case rdr_shown("rep_name")
                Case "Invoices"
                    mnuPreviewInvoice.Visibility = IIf(rdr_shown("rep_active") = "Active", DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                Case "Acknowledgement"
                    mnuPreviewAck.Visibility = IIf(rdr_shown("rep_active") = "Active", DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                Case "Confirmation"
                    mnuPreviewConf.Visibility = IIf(rdr_shown("rep_active") = "Active", DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                Case "Contracts"
                    mnuPreviewContract.Visibility = IIf(rdr_shown("rep_active") = "Active", DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                Case "Statement of Account"
                    mnuPreviewStatement.Visibility = IIf(rdr_shown("rep_active") = "Active", DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)


            End Select
        End While
        rdr_shown.Close()
    End Sub

    Private Sub pr_load_MSWord_reports()
        Dim sTag As String = "MS Word"
        Call pr_clear_menu_items(sTag, Me.mnuReport)
        ' A Word document is listed only when its msw_locations contains "P".
        Dim rdr_MSW As OleDb.OleDbDataReader = fn_select("select msw_name, msw_locations from tblmsword order by 1")
        While rdr_MSW.Read
            If InStr(rdr_MSW("msw_locations"), "P") > 0 Then
                Call pr_add_menu_item(rdr_MSW("msw_name"), sTag, Me.mnuReport)
            End If
        End While
        rdr_MSW.Close()
    End Sub

    Private Sub pr_load_RTF_reports()
        Dim sTag As String = "RTF"
        Call pr_clear_menu_items(sTag, Me.mnuReport)
        Dim rdr_RTF As OleDb.OleDbDataReader = fn_select("select rtf_name, rtf_locations from tblrtf order by 1")
        While rdr_RTF.Read
            ' Quote status "P" selects entries flagged "X" in rtf_locations; every other status
            ' selects those flagged "P".
            If Me.cmbBkStatusNew.EditValue = "P" Then
                If InStr(rdr_RTF("rtf_locations"), "X") > 0 Then
                    Call pr_add_menu_item(rdr_RTF("rtf_name"), sTag, Me.mnuReport)
                End If
            Else
                If InStr(rdr_RTF("rtf_locations"), "P") > 0 Then
                    Call pr_add_menu_item(rdr_RTF("rtf_name"), sTag, Me.mnuReport)
                End If
            End If
        End While
        rdr_RTF.Close()
    End Sub

    Private Sub pr_load_custom_reports()
        Dim sTag As String = "Custom"
        Call pr_clear_menu_items(sTag, Me.mnuReport)
        Dim rdr_custom As OleDb.OleDbDataReader = fn_select("select custom_name, custom_locations2 from tblcustom order by 1")
        While rdr_custom.Read
            ' Custom reports are filtered on custom_locations2, which must contain "P".
            If InStr(rdr_custom("custom_locations2"), "P") > 0 Then
                Call pr_add_menu_item(rdr_custom("custom_name"), sTag, Me.mnuReport)
            End If
        End While
        rdr_custom.Close()
    End Sub

    Private Sub pr_load_email_templates()
        Dim sTag As String = "Template"
        Call pr_clear_menu_items(sTag, Me.mnuReport)
        Dim rdr_Email As OleDb.OleDbDataReader = fn_select("select et_name, et_locations from tblemailtemplate order by 1")
        While rdr_Email.Read
            ' Uses the same rule as the RTF loader: "X" for status "P", otherwise "P".
            If Me.cmbBkStatusNew.EditValue = "P" Then
                If InStr(rdr_Email("et_locations"), "X") > 0 Then
                    Call pr_add_menu_item(rdr_Email("et_name"), sTag, Me.mnuReport)
                End If
            Else
                If InStr(rdr_Email("et_locations"), "P") > 0 Then
                    Call pr_add_menu_item(rdr_Email("et_name"), sTag, Me.mnuReport)
                End If
            End If
        End While
        rdr_Email.Close()
    End Sub

    ''' <summary>
    ''' Shared click handler for all tagged entries. It closes the menus, stops unless
    ''' fn_convert_to_invoice returns OK, then dispatches on the tag, passing the caption as the
    ''' report name.
    ''' </summary>
    Private Sub menu_ItemClick(ByVal Sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        e.Item.Manager.CloseMenus()

        If fn_convert_to_invoice() = Windows.Forms.DialogResult.OK Then

        Else
            Exit Sub
        End If

        Select Case e.Item.Tag
            Case "MS Word"
                Call pr_create_MSW_report(e.Item.Caption, iBkNo, iCustNo, 0)
            Case "RTF"
                Call pr_create_RTF_report(e.Item.Caption, iBkNo, iCustNo, 0, sMenuAction)
            Case "Custom"
                ' The invoice date is passed for all three date arguments.
                Call pr_run_custom_report(e.Item.Caption, Me.dtpInvDate.DateTime, Me.dtpInvDate.DateTime, Me.dtpInvDate.DateTime, iBkNo, iCustNo, 0, "", -1, sMenuAction)
            Case "Template"
                Call pr_run_email_template(e.Item.Caption, Me.dtpInvDate.DateTime, Me.dtpInvDate.DateTime, Me.dtpInvDate.DateTime, iBkNo, iCustNo, 0, "", -1, sMenuAction)

        End Select

    End Sub

#End Region

#Region " Load Data "
    ''' <summary>
    ''' Only the first matching customer row is read, to title the form with the customer's title
    ''' and surname.
    ''' </summary>
    Private Sub pr_load_customer()
        Dim rdr_cust As OleDb.OleDbDataReader = fn_select("select * from tblcustomer where cust_no=" & iCustNo)
        rdr_cust.Read()
        Me.Text = "Adhoc Invoice (" & rdr_cust("cust_title") & " " & rdr_cust("cust_surname") & ")"
        rdr_cust.Close()
        Call pr_version(Me)
    End Sub
    ''' <summary>
    ''' Loads saved adhoc lines in ie_no order as "E" lines. Each line total is recalculated as unit
    ''' price × quantity instead of using ie_total, for example 3 × 4.00 = 12.00; ie_no is passed as
    ''' the fifth InvRecord argument.
    ''' </summary>
    Private Sub pr_load_adhoc()
        Dim rdr_adhoc As OleDb.OleDbDataReader = fn_select("select ie_no, ie_desc, ie_unit_price, ie_quantity, ie_total, ie_vat_percentage, ie_vat2_percentage" & _
                                                           " from tblinvextra" & _
                                                           " where ie_bk_no=" & iBkNo & _
                                                           " order by 1")
        While rdr_adhoc.Read
            Me.arInv.Add(New InvRecord(0, "", "", rdr_adhoc("ie_desc"), rdr_adhoc("ie_no"), "", rdr_adhoc("ie_unit_price"), rdr_adhoc("ie_quantity"), rdr_adhoc("ie_unit_price") * rdr_adhoc("ie_quantity"), 0, "E", rdr_adhoc("ie_vat_percentage"), 0, rdr_adhoc("ie_vat2_percentage"), 0))
        End While
        rdr_adhoc.Close()
    End Sub

#End Region

End Class
End Namespace
