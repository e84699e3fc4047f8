' Sets up the form and fills its tabs and report menus. On load it measures the tab control's
' margins, restores the search settings and grid layout from the ini file, then runs
' pr_refresh_all. That routine shows one tab page per enabled service, fills the report menu from
' the report, MS Word, RTF, custom and email template tables, and finally loads the data. Menu
' items are reused by tag: pr_clear_menu_items hides them and pr_add_menu_item brings a hidden one
' back before it creates a new button. Closing writes the settings and grid layout back to the ini
' file.
Imports DevExpress.XtraBars

Imports System.Data.OleDb

Namespace PA
Partial Public Class frmXMainCheckOut
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmXMainCheckIn_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' iWidth stays zero until the load handler measures it, so resize events before then are
        ' ignored.
        If iWidth = 0 Then Exit Sub
        ' Keeps the first page sized to the control minus the margin measured at load; with a
        ' control 800 wide and a page 790 wide, iWidth is 10, so a resize to 1000 sets the page to
        ' 990.
        tabCheckIn.TabPages(0).Width = tabCheckIn.Width - iWidth
        tabCheckIn.TabPages(0).Height = tabCheckIn.Height - iHeight
    End Sub

#Region "Standard Bar Functions"

    Private Sub frmMainCheckIn_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Margins are taken from the designer sizes before any resize changes the page.
        iHeight = tabCheckIn.Height - tabCheckIn.TabPages(0).Height
        iWidth = tabCheckIn.Width - tabCheckIn.TabPages(0).Width

        ' Both delays are in milliseconds, so edits must pause for one or two seconds before the
        ' value-changed events fire.
        dtpCheckIn.Properties.EditValueChangedDelay = 1000
        editTime.EditValueChangedDelay = 2000
        ' Only a stored "Y" checks the box; an empty or missing entry leaves it unchecked,
        ' matching what the closing handler writes.
        chkShow.Checked = (inifile.fn_ini_read(Name, "chkShow") = "Y")
        sSearch = inifile.fn_ini_read(Name, "Search")
        sFieldName = inifile.fn_ini_read(Name, "SearchField")
        sSearchOption = inifile.fn_ini_read(Name, "SearchOption")

        ' The empty suffix loads the general layout; on closing, a second copy is saved under the
        ' selected tab's type.
        inifile.pr_load_grid(Me, viewCheckIn, "")

        ' Runs last, so the restored search values and grid layout are already in place when the
        ' data loads.
        pr_refresh_all()
    End Sub

    Private Sub tabCheckIn_SelectedPageChanged(ByVal sender As System.Object, _
                                               ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles tabCheckIn.SelectedPageChanged
        pr_load_data()
        mnuSearch.Focus()
    End Sub

    Private Sub frmXMainCheckOut_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' IIf writes "Y" or an empty string, the two values the load handler expects.
        inifile.pr_ini_write(Name, "chkShow", IIf(chkShow.Checked, "Y", ""))
        inifile.pr_ini_write(Name, "Search", sSearch)
        inifile.pr_ini_write(Name, "SearchField", sFieldName)
        ' Saves the button caption, not sSearchOption, so the next load reads back whatever the
        ' button showed.
        inifile.pr_ini_write(Name, "SearchOption", btnSearchOptions.Text)
        inifile.pr_save_grid(Me, viewCheckIn, "")
        ' The layout is saved twice: once as the general copy and once under the type that
        ' common.fn_dbbktype derives from the selected tab's caption.
        inifile.pr_save_grid(Me, viewCheckIn, common.fn_dbbktype(tabCheckIn.SelectedTabPage.Text))

    End Sub
#End Region

#Region "Menu Procedures"

    Public Sub pr_refresh_all()
        ' bLoaded stays False while tabs and menus are rebuilt and is set True only just before
        ' the grid style and data are loaded.
        bLoaded = False
        ' iTabCount is the next page to fill, so enabled services are packed from page 0 in this
        ' fixed order and a page's caption, not its index, identifies the service; with only
        ' grooming and training enabled, page 0 is "Grooming", page 1 is "Training", and pages 2
        ' to 7 are hidden.
        Dim iTabCount As Integer = 0

        If gPrefs(824) = "Y" Then
            tabCheckIn.TabPages(iTabCount).Text = "Boarding"
            tabCheckIn.TabPages(iTabCount).PageVisible = True
            iTabCount = iTabCount + 1
        End If
        If gPrefs(825) = "Y" Then
            tabCheckIn.TabPages(iTabCount).Text = "Grooming"
            tabCheckIn.TabPages(iTabCount).PageVisible = True
            iTabCount = iTabCount + 1
        End If
        If gPrefs(826) = "Y" Then
            tabCheckIn.TabPages(iTabCount).Text = "Hydrotherapy"
            tabCheckIn.TabPages(iTabCount).PageVisible = True
            iTabCount = iTabCount + 1
        End If

        If gPrefs(835) = "Y" Then
            tabCheckIn.TabPages(iTabCount).Text = "Day Camp"
            tabCheckIn.TabPages(iTabCount).PageVisible = True
            iTabCount = iTabCount + 1
        End If

        If gPrefs(827) = "Y" Then
            tabCheckIn.TabPages(iTabCount).Text = "Training"
            tabCheckIn.TabPages(iTabCount).PageVisible = True
            iTabCount = iTabCount + 1
        End If

        If gPrefs(829) = "Y" Then
            tabCheckIn.TabPages(iTabCount).Text = "Clubs"
            tabCheckIn.TabPages(iTabCount).PageVisible = True
            iTabCount = iTabCount + 1
        End If

        If gPrefs(830) = "Y" Then
            tabCheckIn.TabPages(iTabCount).Text = "Events"
            tabCheckIn.TabPages(iTabCount).PageVisible = True
            iTabCount = iTabCount + 1
        End If

        If gPrefs(839) = "Y" Then
            tabCheckIn.TabPages(iTabCount).Text = "Walking"
            tabCheckIn.TabPages(iTabCount).PageVisible = True
            iTabCount = iTabCount + 1
        End If

        ' Eight services can be shown, so the control must have at least eight pages; every page
        ' from iTabCount to 7 is hidden.
        For iCount As Integer = iTabCount To 7
            tabCheckIn.TabPages(iCount).PageVisible = False
        Next

        ' When no service preference is enabled, the whole tab control is hidden.
        Dim bVisible As Boolean = False
        For iCount As Integer = 0 To tabCheckIn.TabPages.Count - 1
            If tabCheckIn.TabPages(iCount).PageVisible Then bVisible = True
        Next

        tabCheckIn.Visible = bVisible

        pr_load_builtin_reports()

        pr_load_MSWord_reports()

        pr_load_RTF_reports()

        pr_load_custom_reports()

        pr_load_email_templates()


        ' Runs after every menu has been filled, so buttons added just before also get the print
        ' drop-down.
        pr_load_print_popup(mnuReport)

        ' The SMS item shows only when preference 753 is "Y".
        mnuSMS.Visibility = IIf(gPrefs(753) = "Y", BarItemVisibility.Always, BarItemVisibility.Never)

        colBgCheck = common.fn_get_local_colour("colBgCheck", Color.LightGray)

        common.pr_set_icons_16(ImageCollection1)

        ssContact.Caption = ""
        ' Each refresh resets the check-in date to today.
        dtpCheckIn.DateTime = Date.Today()
        bLoaded = True
        pr_refresh_gridstyle()
        pr_refresh_data()
    End Sub

    Public Sub pr_refresh_gridstyle()
        common.gScheme.LoadScheme(common.gGridStyle, viewCheckIn)
    End Sub

    Public Sub pr_refresh_data()
        pr_load_data()
    End Sub

    Private Sub pr_load_builtin_reports()
        ' Only three report names change the menu; any other row is read and ignored.
        Dim dr As OleDbDataReader = common.fn_select("select rep_no, rep_name, rep_active, rep_header, rep_email_no, rep_translate from tblreport")
        While dr.Read
            Select Case dr.Item("rep_name")
                Case "Check Out"
                    ' Only the exact status "Active" shows the item; any other value hides it.
                    mnuPreviewCheckOutList.Visibility = IIf(dr.Item("rep_active") = "Active", BarItemVisibility.Always, BarItemVisibility.Never)
                Case "Invoices"
                    mnuPreviewInvoiceThis.Visibility = IIf(dr.Item("rep_active") = "Active", BarItemVisibility.Always, BarItemVisibility.Never)
                    mnuPreviewInvoiceAll.Visibility = IIf(dr.Item("rep_active") = "Active", BarItemVisibility.Always, BarItemVisibility.Never)
                Case "Daily Notes"
                    ' The Daily Notes status goes into Tag and leaves the item's visibility
                    ' unchanged.
                    mnuPreviewDailyNotesThis.Tag = dr.Item("rep_active")
                Case Else

            End Select

        End While
        dr.Close()
    End Sub

    ''' <summary>
    ''' Walks the menu tree recursively, so buttons inside submenus get the drop-down as well.
    ''' </summary>
    Private Sub pr_load_print_popup(ByVal mnuBar As BarSubItem)

        Dim mnuItem As BarItemLink

        For Each mnuItem In mnuBar.ItemLinks
            If TypeOf mnuItem.Item Is BarSubItem Then
                pr_load_print_popup(mnuItem.Item)
            ElseIf TypeOf mnuItem.Item Is BarButtonItem Then
                Dim butItem As BarButtonItem = DirectCast(mnuItem.Item, BarButtonItem)
                ' Email template buttons are skipped; every other button opens PopupPrint as its
                ' drop-down.
                If butItem.Tag <> "Template" Then
                    butItem.ButtonStyle = BarButtonStyle.DropDown
                    butItem.ActAsDropDown = True
                    butItem.DropDownControl = PopupPrint


                End If
            Else
                Dim barListItem As BarListItem = DirectCast(mnuItem.Item, BarListItem)
            End If
        Next


    End Sub

    ''' <summary>
    ''' Items are hidden rather than removed, and only direct links of this menu are checked, not
    ''' submenus.
    ''' </summary>
    Private Sub pr_clear_menu_items(ByVal sTag As String, ByVal mnuBar As BarSubItem)
        Dim mnuItem As BarItemLink
        For Each mnuItem In mnuBar.ItemLinks
            If mnuItem.Item.Tag = sTag Then mnuItem.Item.Visibility = BarItemVisibility.Never
        Next

    End Sub

    ''' <summary>
    ''' Reuses the first hidden item with the same tag and renames it; only when none is left does
    ''' it create a new button wired to menu_ItemClick, so repeated refreshes do not add duplicates.
    ''' </summary>
    Private Sub pr_add_menu_item(ByVal sCaption As String, ByVal sTag As String, ByVal mnuBar As BarSubItem)

        Dim mnuItem As BarItemLink
        For Each mnuItem In mnuBar.ItemLinks
            If mnuItem.Item.Tag = sTag And mnuItem.Item.Visibility = BarItemVisibility.Never Then
                mnuItem.Item.Caption = sCaption
                mnuItem.Item.Visibility = BarItemVisibility.Always
                Exit Sub
            End If
        Next
        Dim bar As New BarButtonItem()
        bar.Caption = sCaption
        bar.Tag = sTag
        mnuBar.AddItem(bar)
        AddHandler bar.ItemClick, AddressOf menu_ItemClick
    End Sub

    Private Sub pr_load_MSWord_reports()
        Dim sTag As String = "MS Word"
        pr_clear_menu_items(sTag, mnuReport)

        ' Sorting by the first column lists the items by name.
        Dim dr As OleDbDataReader = common.fn_select("select msw_name, msw_locations from tblmsword order by 1")


        While dr.Read
            ' Only rows whose location string contains "B" go into this menu.
            If InStr(dr.Item("msw_locations"), "B") > 0 Then pr_add_menu_item(dr.Item("msw_name"), sTag, mnuReport)
        End While
        dr.Close()
    End Sub


    Private Sub pr_load_RTF_reports()
        Dim sTagB As String = "RTF"
        Dim sTagS As String = "RTFAllPets"
        Dim sTagT As String = "RTFAllBookings"
        pr_clear_menu_items(sTagB, mnuReport)
        pr_clear_menu_items(sTagS, mnuPreviewAllPets)
        pr_clear_menu_items(sTagT, mnuPreviewAllBookings)

        ' One RTF row can appear in up to three menus, one for each of the letters B, S and T, and
        ' each menu uses its own tag so clearing one menu leaves the others alone.
        Dim dr As OleDbDataReader = common.fn_select("select rtf_name, rtf_locations from tblrtf order by 1")
        While dr.Read
            If InStr(dr.Item("rtf_locations"), "B") > 0 Then pr_add_menu_item(dr.Item("rtf_name"), sTagB, mnuReport)
            If InStr(dr.Item("rtf_locations"), "S") > 0 Then pr_add_menu_item(dr.Item("rtf_name"), sTagS, mnuPreviewAllPets)
            If InStr(dr.Item("rtf_locations"), "T") > 0 Then pr_add_menu_item(dr.Item("rtf_name"), sTagT, mnuPreviewAllBookings)
        End While
        dr.Close()
    End Sub

    Private Sub pr_load_custom_reports()
        Dim sTag As String = "Custom"
        pr_clear_menu_items(sTag, mnuReport)

        ' Locations come from custom_locations2.
        Dim dr As OleDbDataReader = common.fn_select("select custom_name, custom_locations2 from tblcustom order by 1")


        While dr.Read
            If InStr(dr.Item("custom_locations2"), "B") > 0 Then pr_add_menu_item(dr.Item("custom_name"), sTag, mnuReport)
        End While
        dr.Close()

    End Sub



    Private Sub pr_load_email_templates()
        Dim sTag As String = "Template"
        pr_clear_menu_items(sTag, mnuReport)

        ' These items use the "Template" tag, which pr_load_print_popup leaves out of the print
        ' drop-down.
        Dim dr As OleDbDataReader = common.fn_select("select et_name, et_locations from tblemailtemplate order by 1")


        While dr.Read
            If InStr(dr.Item("et_locations"), "B") > 0 Then pr_add_menu_item(dr.Item("et_name"), sTag, mnuReport)
        End While
        dr.Close()
    End Sub


#End Region

End Class
End Namespace
