' Rebuilds the check-in form's tabs and report menus from preferences and database tables, then
' reloads its data. pr_refresh_all gives a caption to each tab page in turn for every enabled
' service and hides the rest. It then runs the menu loaders before setting other display state and
' calling pr_refresh_data. The report loaders share one pattern: pr_clear_menu_items hides every
' item carrying a tag, then pr_add_menu_item reuses a hidden item with that tag or creates a new
' button wired to menu_ItemClick. pr_load_print_popup runs after the loaders so buttons they add
' also get the print drop-down.
Namespace PA
Partial Public Class frmXMainCheckIn
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub pr_refresh_all()
        ' bLoaded stays False while the controls are reset and is set True only once they are all
        ' set, just before pr_refresh_data.
        bLoaded = False
        ' iPage counts the pages used so far, so each enabled service takes the next position and
        ' captions pack from page 0 with no gaps; with only grooming and walking set to "Y", page
        ' 0 becomes Grooming, page 1 Walking, and pages 2 to 7 are hidden.
        Dim iPage As Integer = 0
        If gPrefs(816) = "Y" Then
            tabCheckIn.TabPages(iPage).Text = "Boarding"
            tabCheckIn.TabPages(iPage).PageVisible = True
            iPage += 1
        End If
        If gPrefs(817) = "Y" Then
            tabCheckIn.TabPages(iPage).Text = "Grooming"
            tabCheckIn.TabPages(iPage).PageVisible = True
            iPage += 1
        End If
        If gPrefs(818) = "Y" Then
            tabCheckIn.TabPages(iPage).Text = "Hydrotherapy"
            tabCheckIn.TabPages(iPage).PageVisible = True
            iPage += 1
        End If
        ' Tab order follows the order of these blocks, not the preference numbers, so Day Camp
        ' sits fourth.
        If gPrefs(834) = "Y" Then
            tabCheckIn.TabPages(iPage).Text = "Day Camp"
            tabCheckIn.TabPages(iPage).PageVisible = True
            iPage += 1
        End If
        If gPrefs(819) = "Y" Then
            tabCheckIn.TabPages(iPage).Text = "Training"
            tabCheckIn.TabPages(iPage).PageVisible = True
            iPage += 1
        End If
        If gPrefs(821) = "Y" Then
            tabCheckIn.TabPages(iPage).Text = "Clubs"
            tabCheckIn.TabPages(iPage).PageVisible = True
            iPage += 1
        End If
        If gPrefs(822) = "Y" Then
            tabCheckIn.TabPages(iPage).Text = "Events"
            tabCheckIn.TabPages(iPage).PageVisible = True
            iPage += 1
        End If
        If gPrefs(838) = "Y" Then
            tabCheckIn.TabPages(iPage).Text = "Walking"
            tabCheckIn.TabPages(iPage).PageVisible = True
            iPage += 1
        End If

        ' Pages from iPage through index 7 are hidden; with all eight services enabled iPage
        ' reaches 8 and this loop does not run.
        For n = iPage To 7
            tabCheckIn.TabPages(n).PageVisible = False
        Next
        ' The whole tab control is hidden when no page is visible, for example when none of the
        ' eight preferences is "Y".
        Dim bVisible As Boolean = False
        For n = 0 To tabCheckIn.TabPages.Count - 1
            If tabCheckIn.TabPages(n).PageVisible = True Then bVisible = True
        Next
        tabCheckIn.Visible = bVisible


        ' These loaders must run before pr_load_print_popup so that buttons they create are
        ' included when the drop-downs are attached.
        pr_load_builtin_reports()
        pr_load_MSWord_reports()
        pr_load_RTF_reports()
        pr_load_custom_reports()
        pr_load_email_templates()
        pr_load_print_popup(mnuReport)

        ' The SMS menu is shown only when preference 753 is exactly "Y"; any other value hides it.
        mnuSMS.Visibility = IIf(gPrefs(753) = "Y", DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

        colBgCheck = fn_get_local_colour("colBgCheck", Color.LightGray)

        pr_set_icons_16(ImageCollection1)

        ssContact.Caption = ""

        ' Each full refresh resets the check-in date to today before the data is loaded.
        dtpCheckIn.DateTime = Date.Today

        bLoaded = True


        pr_refresh_data()

    End Sub
    Public Sub pr_refresh_gridstyle()
        gScheme.LoadScheme(gGridStyle, viewCheckIn)
    End Sub

    Public Sub pr_refresh_data()

        pr_load_data()
    End Sub

    ''' <summary>
    ''' Each report row is matched by name: Check In and Invoices are shown only when rep_active is
    ''' "Active", while the other known reports store rep_active in the Tag of their items. Names
    ''' not listed are ignored.
    ''' </summary>
    Private Sub pr_load_builtin_reports()
        'sets visibility of fixed menu items
        Dim data_load As OleDb.OleDbDataReader
        Dim sSQL As String = "select rep_no, rep_name, rep_active, rep_header, rep_email_no, rep_translate from tblreport"

        data_load = fn_select(sSQL)
        Do While data_load.Read

            Select Case data_load("rep_name")

                Case "Check In"
                    mnuPreviewCheckIn.Visibility = IIf(data_load("rep_active") = "Active", DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

                Case "Run Cards"
                    mnuPreviewRunCardThis.Tag = data_load("rep_active")
                    mnuPreviewRunCardAll.Tag = data_load("rep_active")

                Case "Contracts"
                    mnuPreviewContractThis.Tag = data_load("rep_active")
                    mnuPreviewContractAll.Tag = data_load("rep_active")

                Case "Invoices"
                    mnuPreviewInvoiceThis.Visibility = IIf(data_load("rep_active") = "Active", DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
                    mnuPreviewInvoiceAll.Visibility = IIf(data_load("rep_active") = "Active", DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)


                Case "Feeding Chart"
                    mnuPreviewFeedChartThis.Tag = data_load("rep_active")
                    mnuPreviewFeedChartAll.Tag = data_load("rep_active")

                Case "Feeding Chart (Extended)"
                    mnuPreviewFeedChartExtThis.Tag = data_load("rep_active")
                    mnuPreviewFeedChartExtAll.Tag = data_load("rep_active")

                Case "Medication Chart"
                    mnuPreviewMedicChartThis.Tag = data_load("rep_active")
                    mnuPreviewMedicChartAll.Tag = data_load("rep_active")

                Case "Daily Notes"
                    mnuPreviewDailyNotesThis.Tag = data_load("rep_active")
                Case Else
            End Select
        Loop
        data_load.Close()

    End Sub

    ''' <summary>
    ''' Walks submenus recursively; each button not tagged "Template" becomes a drop-down that opens
    ''' PopupPrint, and items of any other type are left unchanged.
    ''' </summary>
    Private Sub pr_load_print_popup(ByVal mnuBar As DevExpress.XtraBars.BarSubItem)
        Dim menuItem As DevExpress.XtraBars.BarItemLink
        For Each menuItem In mnuBar.ItemLinks
            If TypeOf menuItem.Item Is DevExpress.XtraBars.BarSubItem Then
                pr_load_print_popup(menuItem.Item)
            ElseIf TypeOf menuItem.Item Is DevExpress.XtraBars.BarButtonItem Then
                Dim mnu As DevExpress.XtraBars.BarButtonItem = menuItem.Item

                If mnu.Tag <> "Template" Then
                    mnu.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
                    mnu.ActAsDropDown = True
                    mnu.DropDownControl = PopupPrint
                End If

            Else
                Dim mnu As DevExpress.XtraBars.BarListItem = menuItem.Item
            End If
        Next
    End Sub
    ''' <summary>
    ''' Items are hidden rather than removed so that pr_add_menu_item can reuse them on the next
    ''' load.
    ''' </summary>
    Private Sub pr_clear_menu_items(ByVal sTag As String, ByVal mnuBar As DevExpress.XtraBars.BarSubItem)
        Dim menuItem As DevExpress.XtraBars.BarItemLink
        For Each menuItem In mnuBar.ItemLinks
            If menuItem.Item.Tag = sTag Then
                menuItem.Item.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If
        Next

    End Sub
    ''' <summary>
    ''' Reuses the first hidden item with a matching tag, gives it the new caption and shows it.
    ''' Only when none is hidden is a new button created. With three buttons left from an earlier
    ''' load and two rows now, two are reused and the third stays hidden. The click handler is
    ''' attached only when a button is created, so reused items keep the handler they already had.
    ''' </summary>
    Private Sub pr_add_menu_item(ByVal sCaption As String, ByVal sTag As String, ByVal mnuBar As DevExpress.XtraBars.BarSubItem)

        Dim menuItem As DevExpress.XtraBars.BarItemLink
        For Each menuItem In mnuBar.ItemLinks

            If menuItem.Item.Tag = sTag And menuItem.Item.Visibility = DevExpress.XtraBars.BarItemVisibility.Never Then
                menuItem.Item.Caption = sCaption
                menuItem.Item.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                Exit Sub
            End If
        Next
        Dim mnu As New DevExpress.XtraBars.BarButtonItem
        mnu.Caption = sCaption
        mnu.Tag = sTag
        mnuBar.AddItem(mnu)
        AddHandler mnu.ItemClick, AddressOf menu_ItemClick
    End Sub

    Private Sub pr_load_MSWord_reports()
        Dim sTag As String = "MS Word"

        pr_clear_menu_items(sTag, mnuReport)

        ' Sorting by the first column, msw_name, lists entries alphabetically and also decides
        ' which hidden item receives which caption.
        Dim data_load As OleDb.OleDbDataReader = fn_select("select msw_name, msw_locations from tblmsword order by 1")

        Do While data_load.Read
            ' A row is added to mnuReport only when its locations text contains "A".
            If InStr(data_load("msw_locations"), "A") > 0 Then pr_add_menu_item(data_load("msw_name"), sTag, mnuReport)
        Loop

        data_load.Close()

    End Sub

    Private Sub pr_load_RTF_reports()
        Dim sTag As String = "RTF"
        Dim sTagAllPets As String = "RTFAllPets"
        Dim sTagAllBookings As String = "RTFAllBookings"

        pr_clear_menu_items(sTag, mnuReport)
        pr_clear_menu_items(sTagAllPets, mnuPreviewAllPets)
        pr_clear_menu_items(sTagAllBookings, mnuPreviewAllBookings)


        ' "A" adds the row to mnuReport, "R" to the all-pets menu and "Q" to the all-bookings
        ' menu, so one row can appear in up to three menus, each under its own tag.
        Dim data_load As OleDb.OleDbDataReader = fn_select("select rtf_name, rtf_locations from tblrtf order by 1")

        Do While data_load.Read
            If InStr(data_load("rtf_locations"), "A") > 0 Then pr_add_menu_item(data_load("rtf_name"), sTag, mnuReport)
            If InStr(data_load("rtf_locations"), "R") > 0 Then pr_add_menu_item(data_load("rtf_name"), sTagAllPets, mnuPreviewAllPets)
            If InStr(data_load("rtf_locations"), "Q") > 0 Then pr_add_menu_item(data_load("rtf_name"), sTagAllBookings, mnuPreviewAllBookings)

        Loop

        data_load.Close()

    End Sub
    Private Sub pr_load_custom_reports()
        Dim sTag As String = "Custom"

        pr_clear_menu_items(sTag, mnuReport)

        Dim data_load As OleDb.OleDbDataReader = fn_select("select custom_name, custom_locations2 from tblcustom order by 1")

        Do While data_load.Read

            ' Only the custom_locations2 column is checked, and "A" places the report in
            ' mnuReport.
            If InStr(data_load("custom_locations2"), "A") > 0 Then pr_add_menu_item(data_load("custom_name"), sTag, mnuReport)

        Loop

        data_load.Close()

    End Sub

    Private Sub pr_load_email_templates()
        ' "Template" is the tag pr_load_print_popup skips, so template entries stay plain buttons
        ' without the print drop-down.
        Dim sTag As String = "Template"

        pr_clear_menu_items(sTag, mnuReport)

        Dim data_load As OleDb.OleDbDataReader = fn_select("select et_name, et_locations from tblemailtemplate order by 1")

        Do While data_load.Read
            If InStr(data_load("et_locations"), "A") > 0 Then pr_add_menu_item(data_load("et_name"), sTag, mnuReport)

        Loop

        data_load.Close()

    End Sub


End Class
End Namespace
